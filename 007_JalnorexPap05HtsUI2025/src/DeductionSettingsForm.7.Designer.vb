Partial Class frmHtsC06x05x06x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.pnlMiddle3.Controls.Add(Me.lblKoyoshaKyuyotouShikyuGaku1)
        Me.pnlMiddle3.Controls.Add(Me.lblKoyoshaKyuyotouShikyuGaku2)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine5)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine14)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine15)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine16)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine40)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine42)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine17)
        Me.pnlMiddle3.Controls.Add(Me.lblKoyoAnteiJoseiKingakuNo)
        Me.pnlMiddle3.Controls.Add(Me.lblKoyoshaKyuyotouShikyuGakuNo)
        Me.pnlMiddle3.Controls.Add(Me.lblKokunaiKoyoshaKyuyoGaku1)
        Me.pnlMiddle3.Controls.Add(Me.lblKyuyoShiharaiKinGaku1)
        Me.pnlMiddle3.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuGaku1)
        Me.pnlMiddle3.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuGakuYen)
        Me.pnlMiddle3.Controls.Add(Me.lblKoyoshaKyuyo)
        Me.pnlMiddle3.Controls.Add(Me.lblKoyoAnteiJoseiKingakuYen)
        Me.pnlMiddle3.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuGakuNo)
        Me.pnlMiddle3.Controls.Add(Me.lblKokunaiKoyoshaKyuyoGakuNo)
        Me.pnlMiddle3.Controls.Add(Me.txtChoseiKoyoshaKyuyoShikyuGaku)
        Me.pnlMiddle3.Controls.Add(Me.txtKokunaiKoyoshaKyuyoGaku)
        Me.pnlMiddle3.Controls.Add(Me.txtKyuyoShiharaiKinGaku)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine18)
        Me.pnlMiddle3.Controls.Add(Me.lblKyuyoShiharaiKinGaku2)
        Me.pnlMiddle3.Location = New System.Drawing.Point(1, 509)
        Me.pnlMiddle3.Name = "pnlMiddle3"
        Me.pnlMiddle3.Size = New System.Drawing.Size(820, 170)
        Me.pnlMiddle3.TabIndex = 4
        '
        'lblKokunaiKoyoshaKyuyoGakuYen
        '
        Me.lblKokunaiKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKokunaiKoyoshaKyuyoGakuYen.Appearance = Appearance1
        Me.lblKokunaiKoyoshaKyuyoGakuYen.AutoSize = True
        Me.lblKokunaiKoyoshaKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaiKoyoshaKyuyoGakuYen.Location = New System.Drawing.Point(142, 109)
        Me.lblKokunaiKoyoshaKyuyoGakuYen.Name = "lblKokunaiKoyoshaKyuyoGakuYen"
        Me.lblKokunaiKoyoshaKyuyoGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKokunaiKoyoshaKyuyoGakuYen.TabIndex = 2354
        Me.lblKokunaiKoyoshaKyuyoGakuYen.Text = "円"
        '
        'lblKoyoshaKyuyotouShikyuGakuYen
        '
        Me.lblKoyoshaKyuyotouShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyotouShikyuGakuYen.Appearance = Appearance2
        Me.lblKoyoshaKyuyotouShikyuGakuYen.AutoSize = True
        Me.lblKoyoshaKyuyotouShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyotouShikyuGakuYen.Location = New System.Drawing.Point(634, 109)
        Me.lblKoyoshaKyuyotouShikyuGakuYen.Name = "lblKoyoshaKyuyotouShikyuGakuYen"
        Me.lblKoyoshaKyuyotouShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKoyoshaKyuyotouShikyuGakuYen.TabIndex = 2353
        Me.lblKoyoshaKyuyotouShikyuGakuYen.Text = "円"
        '
        'lblKyuyoShiharaiKinGakuYen
        '
        Me.lblKyuyoShiharaiKinGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKyuyoShiharaiKinGakuYen.Appearance = Appearance3
        Me.lblKyuyoShiharaiKinGakuYen.AutoSize = True
        Me.lblKyuyoShiharaiKinGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoShiharaiKinGakuYen.Location = New System.Drawing.Point(306, 109)
        Me.lblKyuyoShiharaiKinGakuYen.Name = "lblKyuyoShiharaiKinGakuYen"
        Me.lblKyuyoShiharaiKinGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKyuyoShiharaiKinGakuYen.TabIndex = 2352
        Me.lblKyuyoShiharaiKinGakuYen.Text = "円"
        '
        'lblKoyoshaKyuyotouShikyuGaku3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblKoyoshaKyuyotouShikyuGaku3.Appearance = Appearance4
        Me.lblKoyoshaKyuyotouShikyuGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyotouShikyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyotouShikyuGaku3.Location = New System.Drawing.Point(496, 68)
        Me.lblKoyoshaKyuyotouShikyuGaku3.Name = "lblKoyoshaKyuyotouShikyuGaku3"
        Me.lblKoyoshaKyuyotouShikyuGaku3.Size = New System.Drawing.Size(157, 18)
        Me.lblKoyoshaKyuyotouShikyuGaku3.TabIndex = 2351
        Me.lblKoyoshaKyuyotouShikyuGaku3.Text = "(マイナスの場合は０)"
        '
        'lblChoseiKoyoshaKyuyoShikyuGaku3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Top"
        Me.lblChoseiKoyoshaKyuyoShikyuGaku3.Appearance = Appearance5
        Me.lblChoseiKoyoshaKyuyoShikyuGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuGaku3.Location = New System.Drawing.Point(660, 68)
        Me.lblChoseiKoyoshaKyuyoShikyuGaku3.Name = "lblChoseiKoyoshaKyuyoShikyuGaku3"
        Me.lblChoseiKoyoshaKyuyoShikyuGaku3.Size = New System.Drawing.Size(157, 18)
        Me.lblChoseiKoyoshaKyuyoShikyuGaku3.TabIndex = 2350
        Me.lblChoseiKoyoshaKyuyoShikyuGaku3.Text = "(マイナスの場合は０)"
        '
        'lblKokunaiKoyoshaKyuyoGaku2
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKokunaiKoyoshaKyuyoGaku2.Appearance = Appearance6
        Me.lblKokunaiKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaiKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaiKoyoshaKyuyoGaku2.JustifyFull = True
        Me.lblKokunaiKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(8, 59)
        Me.lblKokunaiKoyoshaKyuyoGaku2.Name = "lblKokunaiKoyoshaKyuyoGaku2"
        Me.lblKokunaiKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(114, 20)
        Me.lblKokunaiKoyoshaKyuyoGaku2.TabIndex = 2348
        Me.lblKokunaiKoyoshaKyuyoGaku2.Text = "給与等の支給額"
        '
        'txtKoyoshaKyuyotouShikyuGaku
        '
        Me.txtKoyoshaKyuyotouShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyotouShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaKyuyotouShikyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoyoshaKyuyotouShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyotouShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyotouShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyotouShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyotouShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyotouShikyuGaku.Location = New System.Drawing.Point(508, 127)
        Me.txtKoyoshaKyuyotouShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaKyuyotouShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaKyuyotouShikyuGaku.Name = "txtKoyoshaKyuyotouShikyuGaku"
        Me.txtKoyoshaKyuyotouShikyuGaku.ReadOnly = True
        Me.txtKoyoshaKyuyotouShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoshaKyuyotouShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyotouShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyotouShikyuGaku.TabIndex = 4
        Me.txtKoyoshaKyuyotouShikyuGaku.TabStop = False
        Me.txtKoyoshaKyuyotouShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoshaKyuyotouShikyuGaku.Value = Nothing
        '
        'txtKoyoAnteiJoseiKingaku
        '
        Me.txtKoyoAnteiJoseiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoAnteiJoseiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoyoAnteiJoseiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoyoAnteiJoseiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiJoseiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoAnteiJoseiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoyoAnteiJoseiKingaku.Location = New System.Drawing.Point(344, 127)
        Me.txtKoyoAnteiJoseiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoAnteiJoseiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoAnteiJoseiKingaku.Name = "txtKoyoAnteiJoseiKingaku"
        Me.txtKoyoAnteiJoseiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoAnteiJoseiKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoAnteiJoseiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiJoseiKingaku.TabIndex = 3
        Me.txtKoyoAnteiJoseiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoyoAnteiJoseiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoAnteiJoseiKingaku.Value = Nothing
        '
        'lblKyuyoShiharaiKinGakuNo
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKyuyoShiharaiKinGakuNo.Appearance = Appearance7
        Me.lblKyuyoShiharaiKinGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuyoShiharaiKinGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoShiharaiKinGakuNo.Location = New System.Drawing.Point(168, 91)
        Me.lblKyuyoShiharaiKinGakuNo.Name = "lblKyuyoShiharaiKinGakuNo"
        Me.lblKyuyoShiharaiKinGakuNo.Size = New System.Drawing.Size(157, 16)
        Me.lblKyuyoShiharaiKinGakuNo.TabIndex = 2345
        Me.lblKyuyoShiharaiKinGakuNo.Text = "⑰"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(328, 25)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine3.TabIndex = 2344
        Me.JalnorexLine3.TabStop = False
        '
        'linMiddle1Right
        '
        Me.linMiddle1Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.linMiddle1Right.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linMiddle1Right.Location = New System.Drawing.Point(819, 1)
        Me.linMiddle1Right.Name = "linMiddle1Right"
        Me.linMiddle1Right.Size = New System.Drawing.Size(1, 169)
        Me.linMiddle1Right.TabIndex = 2343
        Me.linMiddle1Right.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine4.TabIndex = 2342
        Me.JalnorexLine4.TabStop = False
        '
        'lblChoseiKoyoshaKyuyoShikyuGaku2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuGaku2.Appearance = Appearance8
        Me.lblChoseiKoyoshaKyuyoShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuGaku2.Location = New System.Drawing.Point(660, 48)
        Me.lblChoseiKoyoshaKyuyoShikyuGaku2.Name = "lblChoseiKoyoshaKyuyoShikyuGaku2"
        Me.lblChoseiKoyoshaKyuyoShikyuGaku2.Size = New System.Drawing.Size(157, 20)
        Me.lblChoseiKoyoshaKyuyoShikyuGaku2.TabIndex = 2341
        Me.lblChoseiKoyoshaKyuyoShikyuGaku2.Text = "⑯－⑰"
        '
        'lblKoyoAnteiJoseiKingaku
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiJoseiKingaku.Appearance = Appearance9
        Me.lblKoyoAnteiJoseiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiJoseiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiJoseiKingaku.JustifyFull = True
        Me.lblKoyoAnteiJoseiKingaku.Location = New System.Drawing.Point(329, 48)
        Me.lblKoyoAnteiJoseiKingaku.Name = "lblKoyoAnteiJoseiKingaku"
        Me.lblKoyoAnteiJoseiKingaku.Size = New System.Drawing.Size(163, 20)
        Me.lblKoyoAnteiJoseiKingaku.TabIndex = 2337
        Me.lblKoyoAnteiJoseiKingaku.Text = "⑰のうち雇用安定助成金額"
        '
        'lblKoyoshaKyuyotouShikyuGaku1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyotouShikyuGaku1.Appearance = Appearance10
        Me.lblKoyoshaKyuyotouShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyotouShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyotouShikyuGaku1.JustifyFull = True
        Me.lblKoyoshaKyuyotouShikyuGaku1.Location = New System.Drawing.Point(496, 28)
        Me.lblKoyoshaKyuyotouShikyuGaku1.Name = "lblKoyoshaKyuyotouShikyuGaku1"
        Me.lblKoyoshaKyuyotouShikyuGaku1.Size = New System.Drawing.Size(157, 20)
        Me.lblKoyoshaKyuyotouShikyuGaku1.TabIndex = 2338
        Me.lblKoyoshaKyuyotouShikyuGaku1.Text = "雇用者給与等支給額"
        '
        'lblKoyoshaKyuyotouShikyuGaku2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyotouShikyuGaku2.Appearance = Appearance11
        Me.lblKoyoshaKyuyotouShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyotouShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyotouShikyuGaku2.Location = New System.Drawing.Point(496, 48)
        Me.lblKoyoshaKyuyotouShikyuGaku2.Name = "lblKoyoshaKyuyotouShikyuGaku2"
        Me.lblKoyoshaKyuyotouShikyuGaku2.Size = New System.Drawing.Size(157, 20)
        Me.lblKoyoshaKyuyotouShikyuGaku2.TabIndex = 2339
        Me.lblKoyoshaKyuyotouShikyuGaku2.Text = "⑯－⑰＋⑱"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(656, 25)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine5.TabIndex = 2335
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(1, 25)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine14.TabIndex = 2329
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(164, 25)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine15.TabIndex = 2330
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(1, 107)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine16.TabIndex = 2331
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(1, 190)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine40.TabIndex = 2332
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(492, 25)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine42.TabIndex = 2333
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(1, 89)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine17.TabIndex = 2334
        Me.JalnorexLine17.TabStop = False
        '
        'lblKoyoAnteiJoseiKingakuNo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiJoseiKingakuNo.Appearance = Appearance12
        Me.lblKoyoAnteiJoseiKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiJoseiKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiJoseiKingakuNo.Location = New System.Drawing.Point(332, 91)
        Me.lblKoyoAnteiJoseiKingakuNo.Name = "lblKoyoAnteiJoseiKingakuNo"
        Me.lblKoyoAnteiJoseiKingakuNo.Size = New System.Drawing.Size(157, 16)
        Me.lblKoyoAnteiJoseiKingakuNo.TabIndex = 2328
        Me.lblKoyoAnteiJoseiKingakuNo.Text = "⑱"
        '
        'lblKoyoshaKyuyotouShikyuGakuNo
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyotouShikyuGakuNo.Appearance = Appearance13
        Me.lblKoyoshaKyuyotouShikyuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyotouShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyotouShikyuGakuNo.Location = New System.Drawing.Point(496, 91)
        Me.lblKoyoshaKyuyotouShikyuGakuNo.Name = "lblKoyoshaKyuyotouShikyuGakuNo"
        Me.lblKoyoshaKyuyotouShikyuGakuNo.Size = New System.Drawing.Size(157, 16)
        Me.lblKoyoshaKyuyotouShikyuGakuNo.TabIndex = 2327
        Me.lblKoyoshaKyuyotouShikyuGakuNo.Text = "⑲"
        '
        'lblKokunaiKoyoshaKyuyoGaku1
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKokunaiKoyoshaKyuyoGaku1.Appearance = Appearance14
        Me.lblKokunaiKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaiKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaiKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblKokunaiKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(8, 35)
        Me.lblKokunaiKoyoshaKyuyoGaku1.Name = "lblKokunaiKoyoshaKyuyoGaku1"
        Me.lblKokunaiKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(147, 20)
        Me.lblKokunaiKoyoshaKyuyoGaku1.TabIndex = 2326
        Me.lblKokunaiKoyoshaKyuyoGaku1.Text = "国内雇用者に対する"
        '
        'lblKyuyoShiharaiKinGaku1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKyuyoShiharaiKinGaku1.Appearance = Appearance15
        Me.lblKyuyoShiharaiKinGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuyoShiharaiKinGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoShiharaiKinGaku1.JustifyFull = True
        Me.lblKyuyoShiharaiKinGaku1.Location = New System.Drawing.Point(164, 35)
        Me.lblKyuyoShiharaiKinGaku1.Name = "lblKyuyoShiharaiKinGaku1"
        Me.lblKyuyoShiharaiKinGaku1.Size = New System.Drawing.Size(164, 20)
        Me.lblKyuyoShiharaiKinGaku1.TabIndex = 2325
        Me.lblKyuyoShiharaiKinGaku1.Text = "⑯の給与等に充てるため"
        '
        'lblChoseiKoyoshaKyuyoShikyuGaku1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.Appearance = Appearance16
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.JustifyFull = True
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.Location = New System.Drawing.Point(660, 28)
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.Name = "lblChoseiKoyoshaKyuyoShikyuGaku1"
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.Size = New System.Drawing.Size(157, 20)
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.TabIndex = 2324
        Me.lblChoseiKoyoshaKyuyoShikyuGaku1.Text = "調整雇用者給与等支給額"
        '
        'lblChoseiKoyoshaKyuyoShikyuGakuYen
        '
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.Appearance = Appearance17
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.AutoSize = True
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.Location = New System.Drawing.Point(798, 109)
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.Name = "lblChoseiKoyoshaKyuyoShikyuGakuYen"
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.TabIndex = 2323
        Me.lblChoseiKoyoshaKyuyoShikyuGakuYen.Text = "円"
        '
        'lblKoyoshaKyuyo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyo.Appearance = Appearance18
        Me.lblKoyoshaKyuyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyo.JustifyFull = True
        Me.lblKoyoshaKyuyo.JustifyPaddingLeft = 100
        Me.lblKoyoshaKyuyo.JustifyPaddingRight = 100
        Me.lblKoyoshaKyuyo.Location = New System.Drawing.Point(2, 2)
        Me.lblKoyoshaKyuyo.Name = "lblKoyoshaKyuyo"
        Me.lblKoyoshaKyuyo.Size = New System.Drawing.Size(816, 22)
        Me.lblKoyoshaKyuyo.TabIndex = 2322
        Me.lblKoyoshaKyuyo.Text = "雇用者給与等支給額及び調整雇用者給与等支給額の計算"
        '
        'lblKoyoAnteiJoseiKingakuYen
        '
        Me.lblKoyoAnteiJoseiKingakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiJoseiKingakuYen.Appearance = Appearance19
        Me.lblKoyoAnteiJoseiKingakuYen.AutoSize = True
        Me.lblKoyoAnteiJoseiKingakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiJoseiKingakuYen.Location = New System.Drawing.Point(470, 109)
        Me.lblKoyoAnteiJoseiKingakuYen.Name = "lblKoyoAnteiJoseiKingakuYen"
        Me.lblKoyoAnteiJoseiKingakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKoyoAnteiJoseiKingakuYen.TabIndex = 2321
        Me.lblKoyoAnteiJoseiKingakuYen.Text = "円"
        '
        'lblChoseiKoyoshaKyuyoShikyuGakuNo
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuGakuNo.Appearance = Appearance20
        Me.lblChoseiKoyoshaKyuyoShikyuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuGakuNo.Location = New System.Drawing.Point(660, 91)
        Me.lblChoseiKoyoshaKyuyoShikyuGakuNo.Name = "lblChoseiKoyoshaKyuyoShikyuGakuNo"
        Me.lblChoseiKoyoshaKyuyoShikyuGakuNo.Size = New System.Drawing.Size(157, 16)
        Me.lblChoseiKoyoshaKyuyoShikyuGakuNo.TabIndex = 2336
        Me.lblChoseiKoyoshaKyuyoShikyuGakuNo.Text = "⑳"
        '
        'lblKokunaiKoyoshaKyuyoGakuNo
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKokunaiKoyoshaKyuyoGakuNo.Appearance = Appearance21
        Me.lblKokunaiKoyoshaKyuyoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaiKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaiKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(4, 91)
        Me.lblKokunaiKoyoshaKyuyoGakuNo.Name = "lblKokunaiKoyoshaKyuyoGakuNo"
        Me.lblKokunaiKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(157, 16)
        Me.lblKokunaiKoyoshaKyuyoGakuNo.TabIndex = 2320
        Me.lblKokunaiKoyoshaKyuyoGakuNo.Text = "⑯"
        '
        'txtChoseiKoyoshaKyuyoShikyuGaku
        '
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(672, 127)
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.Name = "txtChoseiKoyoshaKyuyoShikyuGaku"
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.ReadOnly = True
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.TabIndex = 5
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.TabStop = False
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'txtKokunaiKoyoshaKyuyoGaku
        '
        Me.txtKokunaiKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokunaiKoyoshaKyuyoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKokunaiKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokunaiKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKokunaiKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokunaiKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub


End Class
