Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance327 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance334 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance341 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance342 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance351 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance352 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance575 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance576 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance629 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance591 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance597 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance630 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        JalnorexLine180.TabStop = False
        JalnorexLine181.LineType = Framework.UI.JalnorexLine.LineTypes.POINT
        JalnorexLine181.Location = New System.Drawing.Point(386, 593)
        JalnorexLine181.Name = "JalnorexLine181"
        JalnorexLine181.Size = New System.Drawing.Size(118, 32)
        JalnorexLine181.TabIndex = 2145
        JalnorexLine181.TabStop = False
        JalnorexLine183.LineType = Framework.UI.JalnorexLine.LineTypes.POINT
        JalnorexLine183.Location = New System.Drawing.Point(704, 913)
        JalnorexLine183.Name = "JalnorexLine183"
        JalnorexLine183.Size = New System.Drawing.Size(65, 31)
        JalnorexLine183.TabIndex = 2148
        JalnorexLine183.TabStop = False
        JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.PILLAR
        JalnorexLine30.Location = New System.Drawing.Point(297, 75)
        JalnorexLine30.Name = "JalnorexLine30"
        JalnorexLine30.Size = New System.Drawing.Size(1, 47)
        JalnorexLine30.TabIndex = 1664
        JalnorexLine30.TabStop = False
        JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.PILLAR
        JalnorexLine29.Location = New System.Drawing.Point(466, 94)
        JalnorexLine29.Name = "JalnorexLine29"
        JalnorexLine29.Size = New System.Drawing.Size(1, 28)
        JalnorexLine29.TabIndex = 1663
        JalnorexLine29.TabStop = False
        JalnorexLine185.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL_BOLD
        JalnorexLine185.LineWidth = 2
        JalnorexLine185.Location = New System.Drawing.Point(400, 1671)
        JalnorexLine185.Name = "JalnorexLine185"
        JalnorexLine185.Size = New System.Drawing.Size(426, 79)
        JalnorexLine185.TabIndex = 2379
        JalnorexLine185.TabStop = False
        JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL_BOLD
        JalnorexLine63.Location = New System.Drawing.Point(759, 27)
        JalnorexLine63.Name = "JalnorexLine63"
        JalnorexLine63.Size = New System.Drawing.Size(66, 48)
        JalnorexLine63.TabIndex = 2394
        JalnorexLine63.TabStop = False
        JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL_BOLD
        JalnorexLine64.Location = New System.Drawing.Point(416, 27)
        JalnorexLine64.Name = "JalnorexLine64"
        JalnorexLine64.Size = New System.Drawing.Size(33, 48)
        JalnorexLine64.TabIndex = 2395
        JalnorexLine64.TabStop = False
        JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL_BOLD
        JalnorexLine65.Location = New System.Drawing.Point(606, 27)
        JalnorexLine65.Name = "JalnorexLine65"
        JalnorexLine65.Size = New System.Drawing.Size(43, 48)
        JalnorexLine65.TabIndex = 2396
        JalnorexLine65.TabStop = False
        JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL_BOLD
        JalnorexLine66.Location = New System.Drawing.Point(648, 27)
        JalnorexLine66.Name = "JalnorexLine66"
        JalnorexLine66.Size = New System.Drawing.Size(33, 48)
        JalnorexLine66.TabIndex = 2397
        JalnorexLine66.TabStop = False
        Appearance290.TextHAlignAsString = "Center"
        Appearance290.TextVAlignAsString = "Middle"
        lblPlate1.Appearance = Appearance290
        lblPlate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        lblPlate1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblPlate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblPlate1.Location = New System.Drawing.Point(0, 0)
        lblPlate1.Name = "lblPlate1"
        lblPlate1.Size = New System.Drawing.Size(824, 74)
        lblPlate1.TabIndex = 2234
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine130)
        Me.pnlHeadNew.Controls.Add(Me.txtKimatsuShihonGassan)
        Me.pnlHeadNew.Controls.Add(Me.lblKimatsuShihonGassan1)
        Me.pnlHeadNew.Controls.Add(Me.lblKimatsuShihonGassan2)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine28)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine26)
        Me.pnlHeadNew.Controls.Add(Me.txtHiChushoHojinKbn)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine25)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadKaisanShihonKingaku)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadKaisanShihonKingaku2)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadKaisanShihonKingaku1)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadKimatsuShihonKingaku2)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadKimatsuShihonKingaku1)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine34)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine36)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine37)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine48)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine62)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadKimatsuShihonKingaku)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadKaisanShihonKingaku3)
        Me.pnlHeadNew.Controls.Add(Me.lblHiChushoHojinKbn1)
        Me.pnlHeadNew.Controls.Add(Me.lblHiChushoHojinKbn2)
        Me.pnlHeadNew.Location = New System.Drawing.Point(500, 150)
        Me.pnlHeadNew.Name = "pnlHeadNew"
        Me.pnlHeadNew.Size = New System.Drawing.Size(324, 135)
        Me.pnlHeadNew.TabIndex = 2391
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine130.Location = New System.Drawing.Point(0, 133)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine130.TabIndex = 2539
        Me.JalnorexLine130.TabStop = False
        '
        'txtKimatsuShihonGassan
        '
        Me.txtKimatsuShihonGassan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGassan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonGassan.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKimatsuShihonGassan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKimatsuShihonGassan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGassan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKimatsuShihonGassan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGassan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGassan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonGassan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGassan.Location = New System.Drawing.Point(198, 106)
        Me.txtKimatsuShihonGassan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonGassan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonGassan.Name = "txtKimatsuShihonGassan"
        Me.txtKimatsuShihonGassan.ReadOnly = True
        Me.txtKimatsuShihonGassan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKimatsuShihonGassan.Size = New System.Drawing.Size(112, 20)
        Me.txtKimatsuShihonGassan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGassan.TabIndex = 2538
        Me.txtKimatsuShihonGassan.TabStop = False
        Me.txtKimatsuShihonGassan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKimatsuShihonGassan.Value = Nothing
        '
        'lblKimatsuShihonGassan1
        '
        Appearance308.TextVAlignAsString = "Middle"
        lblKimatsuShihonGassan1.Appearance = Appearance308
        lblKimatsuShihonGassan1.BackColorInternal = System.Drawing.Color.Transparent
        lblKimatsuShihonGassan1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKimatsuShihonGassan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKimatsuShihonGassan1.JustifyFull = True
        lblKimatsuShihonGassan1.Location = New System.Drawing.Point(10, 102)
        lblKimatsuShihonGassan1.Name = "lblKimatsuShihonGassan1"
        lblKimatsuShihonGassan1.Size = New System.Drawing.Size(152, 15)
        lblKimatsuShihonGassan1.TabIndex = 2536
        lblKimatsuShihonGassan1.Text = "期末現在の資本金の額及び"
        '
        'lblKimatsuShihonGassan2
        '
        Appearance327.TextVAlignAsString = "Middle"
        lblKimatsuShihonGassan2.Appearance = Appearance327
        lblKimatsuShihonGassan2.BackColorInternal = System.Drawing.Color.Transparent
        lblKimatsuShihonGassan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKimatsuShihonGassan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKimatsuShihonGassan2.JustifyFull = True
        lblKimatsuShihonGassan2.Location = New System.Drawing.Point(10, 118)
        lblKimatsuShihonGassan2.Name = "lblKimatsuShihonGassan2"
        lblKimatsuShihonGassan2.Size = New System.Drawing.Size(152, 15)
        lblKimatsuShihonGassan2.TabIndex = 2537
        lblKimatsuShihonGassan2.Text = "資本準備金の額の合算額"
        '
        'JalnorexLine28
        '
        JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.PILLAR
        JalnorexLine28.Location = New System.Drawing.Point(181, 99)
        JalnorexLine28.Name = "JalnorexLine28"
        JalnorexLine28.Size = New System.Drawing.Size(1, 37)
        JalnorexLine28.TabIndex = 2515
        JalnorexLine28.TabStop = False
        '
        'JalnorexLine26
        '
        JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.PILLAR
        JalnorexLine26.Location = New System.Drawing.Point(204, 64)
        JalnorexLine26.Name = "JalnorexLine26"
        JalnorexLine26.Size = New System.Drawing.Size(1, 35)
        JalnorexLine26.TabIndex = 2514
        JalnorexLine26.TabStop = False
        '
        'txtHiChushoHojinKbn
        '
        Me.txtHiChushoHojinKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHiChushoHojinKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHiChushoHojinKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHiChushoHojinKbn.Location = New System.Drawing.Point(216, 72)
        Me.txtHiChushoHojinKbn.Name = "txtHiChushoHojinKbn"
        Me.txtHiChushoHojinKbn.ReadOnly = True
        Me.txtHiChushoHojinKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtHiChushoHojinKbn.Size = New System.Drawing.Size(96, 20)
        Me.txtHiChushoHojinKbn.TabIndex = 1697
        Me.txtHiChushoHojinKbn.TabStop = False
        Me.txtHiChushoHojinKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHiChushoHojinKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'JalnorexLine25
        '
        JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        JalnorexLine25.Location = New System.Drawing.Point(0, 63)
        JalnorexLine25.Name = "JalnorexLine25"
        JalnorexLine25.Size = New System.Drawing.Size(324, 1)
        JalnorexLine25.TabIndex = 1694
        JalnorexLine25.TabStop = False
        '
        'txtHeadKaisanShihonKingaku
        '
        Me.txtHeadKaisanShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKaisanShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKaisanShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHeadKaisanShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKaisanShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKaisanShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKaisanShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKaisanShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKaisanShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKaisanShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKaisanShihonKingaku.Location = New System.Drawing.Point(200, 38)
        Me.txtHeadKaisanShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKaisanShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKaisanShihonKingaku.Name = "txtHeadKaisanShihonKingaku"
        Me.txtHeadKaisanShihonKingaku.ReadOnly = True
        Me.txtHeadKaisanShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtHeadKaisanShihonKingaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHeadKaisanShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKaisanShihonKingaku.TabIndex = 1693
        Me.txtHeadKaisanShihonKingaku.TabStop = False
        Me.txtHeadKaisanShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtHeadKaisanShihonKingaku.Value = Nothing
        '
        'lblHeadKaisanShihonKingaku2
        '
        Appearance334.TextVAlignAsString = "Middle"
        lblHeadKaisanShihonKingaku2.Appearance = Appearance334
        lblHeadKaisanShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        lblHeadKaisanShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblHeadKaisanShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeadKaisanShihonKingaku2.JustifyFull = True
        lblHeadKaisanShihonKingaku2.Location = New System.Drawing.Point(10, 48)
        lblHeadKaisanShihonKingaku2.Name = "lblHeadKaisanShihonKingaku2"
        lblHeadKaisanShihonKingaku2.Size = New System.Drawing.Size(120, 15)
        lblHeadKaisanShihonKingaku2.TabIndex = 1691
        lblHeadKaisanShihonKingaku2.Text = "又は出資金の額）"
        '
        'lblHeadKaisanShihonKingaku1
        '
        Appearance341.TextVAlignAsString = "Middle"
        lblHeadKaisanShihonKingaku1.Appearance = Appearance341
        lblHeadKaisanShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        lblHeadKaisanShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblHeadKaisanShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeadKaisanShihonKingaku1.JustifyFull = True
        lblHeadKaisanShihonKingaku1.Location = New System.Drawing.Point(-4, 33)
        lblHeadKaisanShihonKingaku1.Name = "lblHeadKaisanShihonKingaku1"
        lblHeadKaisanShihonKingaku1.Size = New System.Drawing.Size(168, 15)
        lblHeadKaisanShihonKingaku1.TabIndex = 1690
        lblHeadKaisanShihonKingaku1.Text = "（解散日現在の資本金の額"
        '
        'lblHeadKimatsuShihonKingaku2
        '
        Appearance342.TextVAlignAsString = "Middle"
        lblHeadKimatsuShihonKingaku2.Appearance = Appearance342
        lblHeadKimatsuShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        lblHeadKimatsuShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblHeadKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeadKimatsuShihonKingaku2.JustifyFull = True
        lblHeadKimatsuShihonKingaku2.Location = New System.Drawing.Point(10, 18)
        lblHeadKimatsuShihonKingaku2.Name = "lblHeadKimatsuShihonKingaku2"
        lblHeadKimatsuShihonKingaku2.Size = New System.Drawing.Size(152, 15)
        lblHeadKimatsuShihonKingaku2.TabIndex = 1688
        lblHeadKimatsuShihonKingaku2.Text = "又は出資金の額"
        '
        'lblHeadKimatsuShihonKingaku1
        '
        Appearance351.TextVAlignAsString = "Middle"
        lblHeadKimatsuShihonKingaku1.Appearance = Appearance351
        lblHeadKimatsuShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        lblHeadKimatsuShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblHeadKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeadKimatsuShihonKingaku1.JustifyFull = True
        lblHeadKimatsuShihonKingaku1.Location = New System.Drawing.Point(10, 3)
        lblHeadKimatsuShihonKingaku1.Name = "lblHeadKimatsuShihonKingaku1"
        lblHeadKimatsuShihonKingaku1.Size = New System.Drawing.Size(152, 15)
        lblHeadKimatsuShihonKingaku1.TabIndex = 1674
        lblHeadKimatsuShihonKingaku1.Text = "期末現在の資本金の額"
        '
        'JalnorexLine34
        '
        JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        JalnorexLine34.Location = New System.Drawing.Point(0, 98)
        JalnorexLine34.Name = "JalnorexLine34"
        JalnorexLine34.Size = New System.Drawing.Size(324, 1)
        JalnorexLine34.TabIndex = 1687
        JalnorexLine34.TabStop = False
        '
        'JalnorexLine36
        '
        JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        JalnorexLine36.Location = New System.Drawing.Point(0, 135)
        JalnorexLine36.Name = "JalnorexLine36"
        JalnorexLine36.Size = New System.Drawing.Size(324, 1)
        JalnorexLine36.TabIndex = 1685
        JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        JalnorexLine37.Location = New System.Drawing.Point(0, 0)
        JalnorexLine37.Name = "JalnorexLine37"
        JalnorexLine37.Size = New System.Drawing.Size(324, 1)
        JalnorexLine37.TabIndex = 1684
        JalnorexLine37.TabStop = False
        '
        'JalnorexLine48
        '
        JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.PILLAR
        JalnorexLine48.Location = New System.Drawing.Point(0, 0)
        JalnorexLine48.Name = "JalnorexLine48"
        JalnorexLine48.Size = New System.Drawing.Size(1, 91)
        JalnorexLine48.TabIndex = 1683
        JalnorexLine48.TabStop = False
        '
        'JalnorexLine62
        '
        JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.PILLAR
        JalnorexLine62.Location = New System.Drawing.Point(181, 0)
        JalnorexLine62.Name = "JalnorexLine62"
        JalnorexLine62.Size = New System.Drawing.Size(1, 63)
        JalnorexLine62.TabIndex = 1682
        JalnorexLine62.TabStop = False
        '
        'txtHeadKimatsuShihonKingaku
        '
        Me.txtHeadKimatsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHeadKimatsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKimatsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKimatsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.Location = New System.Drawing.Point(200, 8)
        Me.txtHeadKimatsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuShihonKingaku.Name = "txtHeadKimatsuShihonKingaku"
        Me.txtHeadKimatsuShihonKingaku.ReadOnly = True
        Me.txtHeadKimatsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.NextUpDownControl, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtHeadKimatsuShihonKingaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHeadKimatsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.TabIndex = 16
        Me.txtHeadKimatsuShihonKingaku.TabStop = False
        Me.txtHeadKimatsuShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtHeadKimatsuShihonKingaku.Value = Nothing
        '
        'lblHeadKaisanShihonKingaku3
        '
        Appearance352.TextVAlignAsString = "Middle"
        lblHeadKaisanShihonKingaku3.Appearance = Appearance352
        lblHeadKaisanShihonKingaku3.BackColorInternal = System.Drawing.Color.Transparent
        lblHeadKaisanShihonKingaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblHeadKaisanShihonKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeadKaisanShihonKingaku3.Location = New System.Drawing.Point(189, 42)
        lblHeadKaisanShihonKingaku3.Name = "lblHeadKaisanShihonKingaku3"
        lblHeadKaisanShihonKingaku3.Size = New System.Drawing.Size(136, 15)
        lblHeadKaisanShihonKingaku3.TabIndex = 1692
        lblHeadKaisanShihonKingaku3.Text = "(　　　　　　　　   )"
        '
        'lblHiChushoHojinKbn1
        '
        Appearance126.TextVAlignAsString = "Middle"
        lblHiChushoHojinKbn1.Appearance = Appearance126
        lblHiChushoHojinKbn1.BackColorInternal = System.Drawing.Color.Transparent
        lblHiChushoHojinKbn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblHiChushoHojinKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHiChushoHojinKbn1.JustifyFull = True
        lblHiChushoHojinKbn1.Location = New System.Drawing.Point(10, 66)
        lblHiChushoHojinKbn1.Name = "lblHiChushoHojinKbn1"
        lblHiChushoHojinKbn1.Size = New System.Drawing.Size(190, 15)
        lblHiChushoHojinKbn1.TabIndex = 1698
        lblHiChushoHojinKbn1.Text = "同上が1億円以下の普通法人のうち"
        '
        'lblHiChushoHojinKbn2
        '
        Appearance127.TextVAlignAsString = "Middle"
        lblHiChushoHojinKbn2.Appearance = Appearance127
        lblHiChushoHojinKbn2.BackColorInternal = System.Drawing.Color.Transparent
        lblHiChushoHojinKbn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblHiChushoHojinKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHiChushoHojinKbn2.JustifyFull = True
        lblHiChushoHojinKbn2.Location = New System.Drawing.Point(10, 82)
        lblHiChushoHojinKbn2.Name = "lblHiChushoHojinKbn2"
        lblHiChushoHojinKbn2.Size = New System.Drawing.Size(158, 15)
        lblHiChushoHojinKbn2.TabIndex = 2513
        lblHiChushoHojinKbn2.Text = "中小法人等に該当しないもの"
        '
        'lblKingaku13
        '
        Appearance575.TextVAlignAsString = "Middle"
        lblKingaku13.Appearance = Appearance575
        lblKingaku13.BackColorInternal = System.Drawing.Color.Transparent
        lblKingaku13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKingaku13.Location = New System.Drawing.Point(512, 820)
        lblKingaku13.Name = "lblKingaku13"
        lblKingaku13.Size = New System.Drawing.Size(165, 26)
        lblKingaku13.TabIndex = 2496
        lblKingaku13.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既納付確定当期分法人税割額"
        '
        'lblKingaku19
        '
        Appearance576.TextVAlignAsString = "Middle"
        lblKingaku19.Appearance = Appearance576
        lblKingaku19.BackColorInternal = System.Drawing.Color.Transparent
        lblKingaku19.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        lblKingaku19.Location = New System.Drawing.Point(529, 979)
        lblKingaku19.Name = "lblKingaku19"
        lblKingaku19.Size = New System.Drawing.Size(153, 26)
        lblKingaku19.TabIndex = 2497
        lblKingaku19.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既納付確定当期分均等割額"
        '
        'lblKingaku47
        '
        Appearance629.TextVAlignAsString = "Middle"
        lblKingaku47.Appearance = Appearance629
        lblKingaku47.BackColorInternal = System.Drawing.Color.Transparent
        lblKingaku47.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKingaku47.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKingaku47.Location = New System.Drawing.Point(254, 851)
        lblKingaku47.Name = "lblKingaku47"
        lblKingaku47.Size = New System.Drawing.Size(103, 30)
        lblKingaku47.TabIndex = 2498
        lblKingaku47.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既に納付の確定した     当期分の事業税額"
        '
        'lblHeadTel
        '
        Appearance591.TextVAlignAsString = "Middle"
        lblHeadTel.Appearance = Appearance591
        lblHeadTel.BackColorInternal = System.Drawing.Color.Transparent
        lblHeadTel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblHeadTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeadTel.Location = New System.Drawing.Point(298, 184)
        lblHeadTel.Name = "lblHeadTel"
        lblHeadTel.Size = New System.Drawing.Size(208, 16)
        lblHeadTel.TabIndex = 1475
        lblHeadTel.Text = "(電話　　　　　　　       　   )"
        '
        'lblEltaxTeishutsusaki2
        '
        Appearance592.TextVAlignAsString = "Middle"
        lblEltaxTeishutsusaki2.Appearance = Appearance592
        lblEltaxTeishutsusaki2.BackColorInternal = System.Drawing.Color.Transparent
        lblEltaxTeishutsusaki2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblEltaxTeishutsusaki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        lblEltaxTeishutsusaki2.Location = New System.Drawing.Point(19, 111)
        lblEltaxTeishutsusaki2.Name = "lblEltaxTeishutsusaki2"
        lblEltaxTeishutsusaki2.Size = New System.Drawing.Size(72, 12)
        lblEltaxTeishutsusaki2.TabIndex = 2513
        lblEltaxTeishutsusaki2.Text = "場合の提出先"
        '
        'lblEltaxTeishutsusaki1
        '
        Appearance597.TextVAlignAsString = "Middle"
        lblEltaxTeishutsusaki1.Appearance = Appearance597
        lblEltaxTeishutsusaki1.BackColorInternal = System.Drawing.Color.Transparent
        lblEltaxTeishutsusaki1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblEltaxTeishutsusaki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        lblEltaxTeishutsusaki1.Location = New System.Drawing.Point(19, 99)
        lblEltaxTeishutsusaki1.Name = "lblEltaxTeishutsusaki1"
        lblEltaxTeishutsusaki1.Size = New System.Drawing.Size(72, 12)
        lblEltaxTeishutsusaki1.TabIndex = 2508
        lblEltaxTeishutsusaki1.Text = "電子申告の"
        '
        'lblForeignShotokuKojoGaku
        '
        Appearance630.TextVAlignAsString = "Middle"
        lblForeignShotokuKojoGaku.Appearance = Appearance630
        lblForeignShotokuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        lblForeignShotokuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        lblForeignShotokuKojoGaku.Location = New System.Drawing.Point(512, 691)
        lblForeignShotokuKojoGaku.Name = "lblForeignShotokuKojoGaku"
        lblForeignShotokuKojoGaku.Size = New System.Drawing.Size(164, 30)
        lblForeignShotokuKojoGaku.TabIndex = 2581
        lblForeignShotokuKojoGaku.Text = "外国関係会社等に係る控除対　象所得税額等相当額の控除額"
        '
        'txtForeignShotokuKojoGaku
        '
        Me.txtForeignShotokuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtForeignShotokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtForeignShotokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.Location = New System.Drawing.Point(712, 695)
        Me.txtForeignShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotokuKojoGaku.Name = "txtForeignShotokuKojoGaku"
    End Sub

End Class
