Partial Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblUchiUnder1Cho1
        '
        Me.lblUchiUnder1Cho1.TabIndex = 1932
        Me.lblUchiUnder1Cho1.Text = "⑯のうち5,000億円を超え"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(414, 36)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 505)
        Me.JalnorexLine8.TabIndex = 1575
        Me.JalnorexLine8.TabStop = False
        '
        'txtKoyoAnteiKojoKeisan
        '
        Me.txtKoyoAnteiKojoKeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKojoKeisan.CalculateValue = 0
        Me.txtKoyoAnteiKojoKeisan.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtKoyoAnteiKojoKeisan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoyoAnteiKojoKeisan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKojoKeisan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoyoAnteiKojoKeisan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKojoKeisan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKojoKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoAnteiKojoKeisan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKojoKeisan.Location = New System.Drawing.Point(272, 305)
        Me.txtKoyoAnteiKojoKeisan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoAnteiKojoKeisan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoAnteiKojoKeisan.Name = "txtKoyoAnteiKojoKeisan"
        Me.txtKoyoAnteiKojoKeisan.ReadOnly = True
        Me.txtKoyoAnteiKojoKeisan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.PointToNext, GrapeCity.Win.Input.KeyActions.PointToPrevious})
        Me.txtKoyoAnteiKojoKeisan.Size = New System.Drawing.Size(136, 21)
        Me.txtKoyoAnteiKojoKeisan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKojoKeisan.TabIndex = 7
        Me.txtKoyoAnteiKojoKeisan.TabStop = False
        Me.txtKoyoAnteiKojoKeisan.Value = Nothing
        '
        'lblUchiUnder1Cho4
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblUchiUnder1Cho4.Appearance = Appearance1
        Me.lblUchiUnder1Cho4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder1Cho4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder1Cho4.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder1Cho4.Location = New System.Drawing.Point(400, 302)
        Me.lblUchiUnder1Cho4.Name = "lblUchiUnder1Cho4"
        Me.lblUchiUnder1Cho4.Size = New System.Drawing.Size(28, 32)
        Me.lblUchiUnder1Cho4.TabIndex = 1931
        Me.lblUchiUnder1Cho4.Text = "〔"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 298)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine19.TabIndex = 1748
        Me.JalnorexLine19.TabStop = False
        '
        'lblUchiUnder5000Oku3
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblUchiUnder5000Oku3.Appearance = Appearance23
        Me.lblUchiUnder5000Oku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder5000Oku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder5000Oku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder5000Oku3.Location = New System.Drawing.Point(592, 266)
        Me.lblUchiUnder5000Oku3.Name = "lblUchiUnder5000Oku3"
        Me.lblUchiUnder5000Oku3.Size = New System.Drawing.Size(20, 34)
        Me.lblUchiUnder5000Oku3.TabIndex = 1930
        Me.lblUchiUnder5000Oku3.Text = "〕"
        '
        'lblUchiUnder5000Oku4
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblUchiUnder5000Oku4.Appearance = Appearance24
        Me.lblUchiUnder5000Oku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder5000Oku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder5000Oku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiUnder5000Oku4.Location = New System.Drawing.Point(428, 282)
        Me.lblUchiUnder5000Oku4.Name = "lblUchiUnder5000Oku4"
        Me.lblUchiUnder5000Oku4.Size = New System.Drawing.Size(164, 16)
        Me.lblUchiUnder5000Oku4.TabIndex = 1928
        Me.lblUchiUnder5000Oku4.Text = "5,000億円以下の金額"
        '
        'lblUchiUnder5000Oku7
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblUchiUnder5000Oku7.Appearance = Appearance57
        Me.lblUchiUnder5000Oku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder5000Oku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder5000Oku7.Location = New System.Drawing.Point(628, 282)
        Me.lblUchiUnder5000Oku7.Name = "lblUchiUnder5000Oku7"
        Me.lblUchiUnder5000Oku7.Size = New System.Drawing.Size(22, 13)
        Me.lblUchiUnder5000Oku7.TabIndex = 1927
        Me.lblUchiUnder5000Oku7.Text = "100"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine35.Location = New System.Drawing.Point(628, 280)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine35.TabIndex = 1926
        Me.JalnorexLine35.TabStop = False
        '
        'lblUchiUnder5000Oku6
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblUchiUnder5000Oku6.Appearance = Appearance58
        Me.lblUchiUnder5000Oku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder5000Oku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblUchiUnder5000Oku6.Location = New System.Drawing.Point(632, 268)
        Me.lblUchiUnder5000Oku6.Name = "lblUchiUnder5000Oku6"
        Me.lblUchiUnder5000Oku6.Size = New System.Drawing.Size(16, 13)
        Me.lblUchiUnder5000Oku6.TabIndex = 1925
        Me.lblUchiUnder5000Oku6.Text = "50"
        '
        'lblUchiUnder5000Oku1
        '
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblUchiUnder5000Oku1.Appearance = Appearance90
        Me.lblUchiUnder5000Oku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder5000Oku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder5000Oku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiUnder5000Oku1.Location = New System.Drawing.Point(428, 266)
        Me.lblUchiUnder5000Oku1.Name = "lblUchiUnder5000Oku1"
        Me.lblUchiUnder5000Oku1.Size = New System.Drawing.Size(164, 16)
        Me.lblUchiUnder5000Oku1.TabIndex = 1924
        Me.lblUchiUnder5000Oku1.Text = "⑯のうち1,000億円を超え"
        '
        'lblGengakuRiyu2
        '
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblGengakuRiyu2.Appearance = Appearance91
        Me.lblGengakuRiyu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGengakuRiyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGengakuRiyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblGengakuRiyu2.JustifyFull = True
        Me.lblGengakuRiyu2.Location = New System.Drawing.Point(4, 801)
        Me.lblGengakuRiyu2.Name = "lblGengakuRiyu2"
        Me.lblGengakuRiyu2.Size = New System.Drawing.Size(184, 18)
        Me.lblGengakuRiyu2.TabIndex = 1920
        Me.lblGengakuRiyu2.Text = "あった場合の理由等"
        '
        'lblGengakuRiyu1
        '
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblGengakuRiyu1.Appearance = Appearance92
        Me.lblGengakuRiyu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGengakuRiyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGengakuRiyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblGengakuRiyu1.JustifyFull = True
        Me.lblGengakuRiyu1.Location = New System.Drawing.Point(4, 781)
        Me.lblGengakuRiyu1.Name = "lblGengakuRiyu1"
        Me.lblGengakuRiyu1.Size = New System.Drawing.Size(184, 18)
        Me.lblGengakuRiyu1.TabIndex = 1919
        Me.lblGengakuRiyu1.Text = "期中に金額の増減が"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 540)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine33.TabIndex = 1918
        Me.JalnorexLine33.TabStop = False
        '
        'txtShihonKingakuSashihiki
        '
        Me.txtShihonKingakuSashihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKingakuSashihiki.CalculateValue = 0
        Me.txtShihonKingakuSashihiki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShihonKingakuSashihiki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKingakuSashihiki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKingakuSashihiki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonKingakuSashihiki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKingakuSashihiki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKingakuSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonKingakuSashihiki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKingakuSashihiki.Location = New System.Drawing.Point(680, 629)
        Me.txtShihonKingakuSashihiki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonKingakuSashihiki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonKingakuSashihiki.Name = "txtShihonKingakuSashihiki"
        Me.txtShihonKingakuSashihiki.ReadOnly = True
        Me.txtShihonKingakuSashihiki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.PointToNext, GrapeCity.Win.Input.KeyActions.PointToPrevious})
        Me.txtShihonKingakuSashihiki.Size = New System.Drawing.Size(132, 21)
        Me.txtShihonKingakuSashihiki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKingakuSashihiki.TabIndex = 23
        Me.txtShihonKingakuSashihiki.TabStop = False
        Me.txtShihonKingakuSashihiki.Value = Nothing
        '
        'txtRenketsuShihonSashihiki
        '
        Me.txtRenketsuShihonSashihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRenketsuShihonSashihiki.CalculateValue = 0
        Me.txtRenketsuShihonSashihiki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtRenketsuShihonSashihiki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRenketsuShihonSashihiki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRenketsuShihonSashihiki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRenketsuShihonSashihiki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRenketsuShihonSashihiki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuShihonSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuShihonSashihiki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRenketsuShihonSashihiki.Location = New System.Drawing.Point(680, 706)
        Me.txtRenketsuShihonSashihiki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRenketsuShihonSashihiki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRenketsuShihonSashihiki.Name = "txtRenketsuShihonSashihiki"
        Me.txtRenketsuShihonSashihiki.ReadOnly = True
        Me.txtRenketsuShihonSashihiki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.PointToNext, GrapeCity.Win.Input.KeyActions.PointToPrevious})
        Me.txtRenketsuShihonSashihiki.Size = New System.Drawing.Size(132, 21)
        Me.txtRenketsuShihonSashihiki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuShihonSashihiki.TabIndex = 31
        Me.txtRenketsuShihonSashihiki.TabStop = False
        Me.txtRenketsuShihonSashihiki.Value = Nothing
        '
        'txtRenketsuShihonKishu
        '
        Me.txtRenketsuShihonKishu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRenketsuShihonKishu.CalculateValue = 0
        Me.txtRenketsuShihonKishu.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtRenketsuShihonKishu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRenketsuShihonKishu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRenketsuShihonKishu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRenketsuShihonKishu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRenketsuShihonKishu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuShihonKishu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuShihonKishu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRenketsuShihonKishu.Location = New System.Drawing.Point(204, 706)
        Me.txtRenketsuShihonKishu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRenketsuShihonKishu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRenketsuShihonKishu.Name = "txtRenketsuShihonKishu"
        Me.txtRenketsuShihonKishu.ReadOnly = True
        Me.txtRenketsuShihonKishu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.PointToNext, GrapeCity.Win.Input.KeyActions.PointToPrevious})
        Me.txtRenketsuShihonKishu.Size = New System.Drawing.Size(136, 21)
        Me.txtRenketsuShihonKishu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuShihonKishu.TabIndex = 28
        Me.txtRenketsuShihonKishu.TabStop = False
        Me.txtRenketsuShihonKishu.Value = Nothing
        '
        'txtShihonKingakuKishu
        '
        Me.txtShihonKingakuKishu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKingakuKishu.CalculateValue = 0
        Me.txtShihonKingakuKishu.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShihonKingakuKishu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKingakuKishu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKingakuKishu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonKingakuKishu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKingakuKishu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKingakuKishu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonKingakuKishu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKingakuKishu.Location = New System.Drawing.Point(204, 629)
        Me.txtShihonKingakuKishu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonKingakuKishu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonKingakuKishu.Name = "txtShihonKingakuKishu"
        Me.txtShihonKingakuKishu.ReadOnly = True
        Me.txtShihonKingakuKishu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.PointToNext, GrapeCity.Win.Input.KeyActions.PointToPrevious})
        Me.txtShihonKingakuKishu.Size = New System.Drawing.Size(136, 21)
        Me.txtShihonKingakuKishu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKingakuKishu.TabIndex = 20
        Me.txtShihonKingakuKishu.TabStop = False
        Me.txtShihonKingakuKishu.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(176, 622)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine32.TabIndex = 1902
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine30.Location = New System.Drawing.Point(1, 694)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine30.TabIndex = 1900
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 658)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine28.TabIndex = 1899
        Me.JalnorexLine28.TabStop = False
        '
        'lblNum02
        '
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblNum02.Appearance = Appearance93
        Me.lblNum02.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNum02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNum02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum02.Location = New System.Drawing.Point(180, 661)
        Me.lblNum02.Name = "lblNum02"
        Me.lblNum02.Size = New System.Drawing.Size(8, 34)
        Me.lblNum02.TabIndex = 1897
        Me.lblNum02.Text = "2"
        '
        'lblRenketsuShihon1
        '
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblRenketsuShihon1.Appearance = Appearance94
        Me.lblRenketsuShihon1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRenketsuShihon1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblRenketsuShihon1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRenketsuShihon1.JustifyFull = True
        Me.lblRenketsuShihon1.Location = New System.Drawing.Point(4, 708)
        Me.lblRenketsuShihon1.Name = "lblRenketsuShihon1"
        Me.lblRenketsuShihon1.Size = New System.Drawing.Size(172, 16)
        Me.lblRenketsuShihon1.TabIndex = 1889
        Me.lblRenketsuShihon1.Text = "法人税の資本金等の額"
        '
        'lblShihonKingaku2
        '
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblShihonKingaku2.Appearance = Appearance95
        Me.lblShihonKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblShihonKingaku2.JustifyFull = True
        Me.lblShihonKingaku2.Location = New System.Drawing.Point(4, 639)
        Me.lblShihonKingaku2.Name = "lblShihonKingaku2"
        Me.lblShihonKingaku2.Size = New System.Drawing.Size(172, 18)
        Me.lblShihonKingaku2.TabIndex = 1888
        Me.lblShihonKingaku2.Text = "又は出資金の額"
        '
        'lblShihonKingaku1
        '
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblShihonKingaku1.Appearance = Appearance96
        Me.lblShihonKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblShihonKingaku1.JustifyFull = True
        Me.lblShihonKingaku1.Location = New System.Drawing.Point(4, 623)
        Me.lblShihonKingaku1.Name = "lblShihonKingaku1"
        Me.lblShihonKingaku1.Size = New System.Drawing.Size(172, 16)
        Me.lblShihonKingaku1.TabIndex = 1887
        Me.lblShihonKingaku1.Text = "資本金の額"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(668, 582)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 153)
        Me.JalnorexLine27.TabIndex = 1884
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(508, 582)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 153)
        Me.JalnorexLine26.TabIndex = 1883
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(352, 582)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 153)
        Me.JalnorexLine25.TabIndex = 1882
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(188, 582)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 286)
        Me.JalnorexLine24.TabIndex = 1881
        Me.JalnorexLine24.TabStop = False
        '
        'lblNum01
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblNum01.Appearance = Appearance97
        Me.lblNum01.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNum01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNum01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum01.Location = New System.Drawing.Point(180, 625)
        Me.lblNum01.Name = "lblNum01"
        Me.lblNum01.Size = New System.Drawing.Size(7, 34)
        Me.lblNum01.TabIndex = 1880
        Me.lblNum01.Text = "1"
        '
        'lblTokiZoka2
        '
        Me.lblTokiZoka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZoka2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokiZoka2.IsEllipse = True
        Me.lblTokiZoka2.Location = New System.Drawing.Point(649, 588)
        Me.lblTokiZoka2.Name = "lblTokiZoka2"
        Me.lblTokiZoka2.Size = New System.Drawing.Size(14, 14)
        Me.lblTokiZoka2.TabIndex = 1879
        Me.lblTokiZoka2.TabStop = False
        Me.lblTokiZoka2.Text = "28"
        Me.lblTokiZoka2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTokiGensho2
        '
        Me.lblTokiGensho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGensho2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokiGensho2.IsEllipse = True
        Me.lblTokiGensho2.Location = New System.Drawing.Point(489, 588)
        Me.lblTokiGensho2.Name = "lblTokiGensho2"
        Me.lblTokiGensho2.Size = New System.Drawing.Size(14, 14)
        Me.lblTokiGensho2.TabIndex = 1878
        Me.lblTokiGensho2.TabStop = False
        Me.lblTokiGensho2.Text = "27"
        Me.lblTokiGensho2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKishuGenzai2
        '
        Me.lblKishuGenzai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuGenzai2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKishuGenzai2.IsEllipse = True
        Me.lblKishuGenzai2.Location = New System.Drawing.Point(332, 588)
        Me.lblKishuGenzai2.Name = "lblKishuGenzai2"
        Me.lblKishuGenzai2.Size = New System.Drawing.Size(14, 14)
        Me.lblKishuGenzai2.TabIndex = 1877
        Me.lblKishuGenzai2.TabStop = False
        Me.lblKishuGenzai2.Text = "26"
        Me.lblKishuGenzai2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 622)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine23.TabIndex = 1876
        Me.JalnorexLine23.TabStop = False
        '
        'lblSashihikiKimatsu4
        '
        Me.lblSashihikiKimatsu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiKimatsu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKimatsu4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiKimatsu4.IsEllipse = True
        Me.lblSashihikiKimatsu4.Location = New System.Drawing.Point(715, 604)
        Me.lblSashihikiKimatsu4.Name = "lblSashihikiKimatsu4"
        Me.lblSashihikiKimatsu4.Size = New System.Drawing.Size(16, 16)
        Me.lblSashihikiKimatsu4.TabIndex = 1875
        Me.lblSashihikiKimatsu4.TabStop = False
        Me.lblSashihikiKimatsu4.Text = "26"
        Me.lblSashihikiKimatsu4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiKimatsu5
        '
        Me.lblSashihikiKimatsu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKimatsu5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiKimatsu5.IsEllipse = True
        Me.lblSashihikiKimatsu5.Location = New System.Drawing.Point(750, 604)
        Me.lblSashihikiKimatsu5.Name = "lblSashihikiKimatsu5"
        Me.lblSashihikiKimatsu5.Size = New System.Drawing.Size(16, 16)
        Me.lblSashihikiKimatsu5.TabIndex = 1874
        Me.lblSashihikiKimatsu5.TabStop = False
        Me.lblSashihikiKimatsu5.Text = "27"
        Me.lblSashihikiKimatsu5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiKimatsu6
        '
        Me.lblSashihikiKimatsu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKimatsu6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiKimatsu6.IsEllipse = True
        Me.lblSashihikiKimatsu6.Location = New System.Drawing.Point(783, 604)
        Me.lblSashihikiKimatsu6.Name = "lblSashihikiKimatsu6"
        Me.lblSashihikiKimatsu6.Size = New System.Drawing.Size(16, 16)
        Me.lblSashihikiKimatsu6.TabIndex = 1873
        Me.lblSashihikiKimatsu6.TabStop = False
        Me.lblSashihikiKimatsu6.Text = "28"
        Me.lblSashihikiKimatsu6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiKimatsu3
        '
        Me.lblSashihikiKimatsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKimatsu3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiKimatsu3.IsEllipse = True
        Me.lblSashihikiKimatsu3.Location = New System.Drawing.Point(803, 588)
        Me.lblSashihikiKimatsu3.Name = "lblSashihikiKimatsu3"
        Me.lblSashihikiKimatsu3.Size = New System.Drawing.Size(14, 14)
        Me.lblSashihikiKimatsu3.TabIndex = 1872
        Me.lblSashihikiKimatsu3.TabStop = False
        Me.lblSashihikiKimatsu3.Text = "29"
        Me.lblSashihikiKimatsu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiKimatsu2
        '
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblSashihikiKimatsu2.Appearance = Appearance98
        Me.lblSashihikiKimatsu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiKimatsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKimatsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSashihikiKimatsu2.Location = New System.Drawing.Point(697, 603)
        Me.lblSashihikiKimatsu2.Name = "lblSashihikiKimatsu2"
        Me.lblSashihikiKimatsu2.Size = New System.Drawing.Size(122, 18)
        Me.lblSashihikiKimatsu2.TabIndex = 1870
        Me.lblSashihikiKimatsu2.Text = "（　 －　 ＋　 ）"
        '
        'lblKbn
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance2
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKbn.JustifyFull = True
    End Sub

End Class
