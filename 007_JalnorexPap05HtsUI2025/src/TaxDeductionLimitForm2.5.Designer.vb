Partial Public Class frmHtsB10x08
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB10x08))
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblNogyoKojoShuekiGaku1
        '
        Me.lblNogyoKojoShuekiGaku1.JustifyPaddingLeft = 5
        Me.lblNogyoKojoShuekiGaku1.JustifyPaddingRight = 5
        Me.lblNogyoKojoShuekiGaku1.Location = New System.Drawing.Point(432, 47)
        Me.lblNogyoKojoShuekiGaku1.Name = "lblNogyoKojoShuekiGaku1"
        Me.lblNogyoKojoShuekiGaku1.Size = New System.Drawing.Size(214, 46)
        Me.lblNogyoKojoShuekiGaku1.TabIndex = 2001
        Me.lblNogyoKojoShuekiGaku1.Text = "肉用牛の売却に係る収益の額"
        '
        'txtNogyoJotoGenkaTotalGaku
        '
        Me.txtNogyoJotoGenkaTotalGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoJotoGenkaTotalGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoJotoGenkaTotalGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoJotoGenkaTotalGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNogyoJotoGenkaTotalGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoJotoGenkaTotalGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNogyoJotoGenkaTotalGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoJotoGenkaTotalGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoJotoGenkaTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoJotoGenkaTotalGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoJotoGenkaTotalGaku.Location = New System.Drawing.Point(267, 153)
        Me.txtNogyoJotoGenkaTotalGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNogyoJotoGenkaTotalGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNogyoJotoGenkaTotalGaku.Name = "txtNogyoJotoGenkaTotalGaku"
        Me.txtNogyoJotoGenkaTotalGaku.ReadOnly = True
        Me.txtNogyoJotoGenkaTotalGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.EnterKey, GrapeCity.Win.Input.KeyActions.BackEnterKey})
        Me.txtNogyoJotoGenkaTotalGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNogyoJotoGenkaTotalGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoJotoGenkaTotalGaku.TabIndex = 0
        Me.txtNogyoJotoGenkaTotalGaku.TabStop = False
        Me.txtNogyoJotoGenkaTotalGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoJotoGenkaTotalGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoJotoGenkaTotalGaku.Value = Nothing
        '
        'lblNogyoJotoGenkaTotalGaku3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNogyoJotoGenkaTotalGaku3.Appearance = Appearance1
        Me.lblNogyoJotoGenkaTotalGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJotoGenkaTotalGaku3.Location = New System.Drawing.Point(240, 141)
        Me.lblNogyoJotoGenkaTotalGaku3.Name = "lblNogyoJotoGenkaTotalGaku3"
        Me.lblNogyoJotoGenkaTotalGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblNogyoJotoGenkaTotalGaku3.TabIndex = 1997
        Me.lblNogyoJotoGenkaTotalGaku3.Text = "19"
        '
        'lblNogyoJotoGenkaTotalGaku2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblNogyoJotoGenkaTotalGaku2.Appearance = Appearance2
        Me.lblNogyoJotoGenkaTotalGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoJotoGenkaTotalGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJotoGenkaTotalGaku2.JustifyPaddingLeft = 5
        Me.lblNogyoJotoGenkaTotalGaku2.JustifyPaddingRight = 5
        Me.lblNogyoJotoGenkaTotalGaku2.Location = New System.Drawing.Point(24, 164)
        Me.lblNogyoJotoGenkaTotalGaku2.Name = "lblNogyoJotoGenkaTotalGaku2"
        Me.lblNogyoJotoGenkaTotalGaku2.Size = New System.Drawing.Size(215, 23)
        Me.lblNogyoJotoGenkaTotalGaku2.TabIndex = 1996
        Me.lblNogyoJotoGenkaTotalGaku2.Text = "(17)＋(18)"
        '
        'lblNogyoJotoGenkaTotalGaku1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblNogyoJotoGenkaTotalGaku1.Appearance = Appearance3
        Me.lblNogyoJotoGenkaTotalGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoJotoGenkaTotalGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJotoGenkaTotalGaku1.JustifyFull = True
        Me.lblNogyoJotoGenkaTotalGaku1.JustifyPaddingLeft = 5
        Me.lblNogyoJotoGenkaTotalGaku1.JustifyPaddingRight = 5
        Me.lblNogyoJotoGenkaTotalGaku1.Location = New System.Drawing.Point(24, 141)
        Me.lblNogyoJotoGenkaTotalGaku1.Name = "lblNogyoJotoGenkaTotalGaku1"
        Me.lblNogyoJotoGenkaTotalGaku1.Size = New System.Drawing.Size(215, 23)
        Me.lblNogyoJotoGenkaTotalGaku1.TabIndex = 1995
        Me.lblNogyoJotoGenkaTotalGaku1.Text = "譲渡原価の額"
        '
        'txtNogyoJotoKeihiGaku
        '
        Me.txtNogyoJotoKeihiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoJotoKeihiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoJotoKeihiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoJotoKeihiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoJotoKeihiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoJotoKeihiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoJotoKeihiGaku.Location = New System.Drawing.Point(267, 106)
        Me.txtNogyoJotoKeihiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNogyoJotoKeihiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNogyoJotoKeihiGaku.Name = "txtNogyoJotoKeihiGaku"
        Me.txtNogyoJotoKeihiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.EnterKey, GrapeCity.Win.Input.KeyActions.BackEnterKey})
        Me.txtNogyoJotoKeihiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNogyoJotoKeihiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoJotoKeihiGaku.TabIndex = 8
        Me.txtNogyoJotoKeihiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoJotoKeihiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoJotoKeihiGaku.Value = Nothing
        '
        'lblNogyoJotoKeihiGaku2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNogyoJotoKeihiGaku2.Appearance = Appearance4
        Me.lblNogyoJotoKeihiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJotoKeihiGaku2.Location = New System.Drawing.Point(240, 94)
        Me.lblNogyoJotoKeihiGaku2.Name = "lblNogyoJotoKeihiGaku2"
        Me.lblNogyoJotoKeihiGaku2.Size = New System.Drawing.Size(22, 46)
        Me.lblNogyoJotoKeihiGaku2.TabIndex = 1993
        Me.lblNogyoJotoKeihiGaku2.Text = "18"
        '
        'lblNogyoJotoKeihiGaku1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNogyoJotoKeihiGaku1.Appearance = Appearance5
        Me.lblNogyoJotoKeihiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoJotoKeihiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJotoKeihiGaku1.JustifyFull = True
        Me.lblNogyoJotoKeihiGaku1.JustifyPaddingLeft = 5
        Me.lblNogyoJotoKeihiGaku1.JustifyPaddingRight = 5
        Me.lblNogyoJotoKeihiGaku1.Location = New System.Drawing.Point(24, 94)
        Me.lblNogyoJotoKeihiGaku1.Name = "lblNogyoJotoKeihiGaku1"
        Me.lblNogyoJotoKeihiGaku1.Size = New System.Drawing.Size(215, 46)
        Me.lblNogyoJotoKeihiGaku1.TabIndex = 1992
        Me.lblNogyoJotoKeihiGaku1.Text = "肉用牛の売却に係る経費の額"
        '
        'lblYen5
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = Appearance6
        Me.lblYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(390, 48)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(18, 15)
        Me.lblYen5.TabIndex = 1991
        Me.lblYen5.Text = "円"
        '
        'txtNogyoJotoGenkaGaku
        '
        Me.txtNogyoJotoGenkaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoJotoGenkaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoJotoGenkaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoJotoGenkaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoJotoGenkaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoJotoGenkaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoJotoGenkaGaku.Location = New System.Drawing.Point(267, 63)
        Me.txtNogyoJotoGenkaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNogyoJotoGenkaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNogyoJotoGenkaGaku.Name = "txtNogyoJotoGenkaGaku"
        Me.txtNogyoJotoGenkaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.EnterKey, GrapeCity.Win.Input.KeyActions.BackEnterKey})
        Me.txtNogyoJotoGenkaGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNogyoJotoGenkaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoJotoGenkaGaku.TabIndex = 7
        Me.txtNogyoJotoGenkaGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoJotoGenkaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoJotoGenkaGaku.Value = Nothing
        '
        'lblNogyoJotoGenkaGaku2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblNogyoJotoGenkaGaku2.Appearance = Appearance7
        Me.lblNogyoJotoGenkaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJotoGenkaGaku2.Location = New System.Drawing.Point(240, 47)
        Me.lblNogyoJotoGenkaGaku2.Name = "lblNogyoJotoGenkaGaku2"
        Me.lblNogyoJotoGenkaGaku2.Size = New System.Drawing.Size(22, 46)
        Me.lblNogyoJotoGenkaGaku2.TabIndex = 1989
        Me.lblNogyoJotoGenkaGaku2.Text = "17"
        '
        'lblNogyoJotoGenkaGaku1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblNogyoJotoGenkaGaku1.Appearance = Appearance8
        Me.lblNogyoJotoGenkaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoJotoGenkaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJotoGenkaGaku1.JustifyFull = True
        Me.lblNogyoJotoGenkaGaku1.JustifyPaddingLeft = 5
        Me.lblNogyoJotoGenkaGaku1.JustifyPaddingRight = 5
        Me.lblNogyoJotoGenkaGaku1.Location = New System.Drawing.Point(24, 47)
        Me.lblNogyoJotoGenkaGaku1.Name = "lblNogyoJotoGenkaGaku1"
        Me.lblNogyoJotoGenkaGaku1.Size = New System.Drawing.Size(215, 46)
        Me.lblNogyoJotoGenkaGaku1.TabIndex = 1971
        Me.lblNogyoJotoGenkaGaku1.Text = "肉用牛の売却に係る原価の額"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(24, 140)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine29.TabIndex = 1938
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(24, 93)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine28.TabIndex = 1937
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(669, 47)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine27.TabIndex = 1936
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(646, 47)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine26.TabIndex = 1935
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(262, 47)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine25.TabIndex = 1934
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(239, 47)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine24.TabIndex = 1933
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(408, 47)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine23.TabIndex = 1932
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(23, 47)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine31.TabIndex = 1946
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(431, 47)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine32.TabIndex = 2000
        Me.JalnorexLine32.TabStop = False
        '
        'lblNogyoTitle
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblNogyoTitle.Appearance = Appearance9
        Me.lblNogyoTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblNogyoTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNogyoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblNogyoTitle.Name = "lblNogyoTitle"
        Me.lblNogyoTitle.Size = New System.Drawing.Size(815, 46)
        Me.lblNogyoTitle.TabIndex = 3
        Me.lblNogyoTitle.Text = "Ⅱ　農地所有適格法人の肉用牛の売却に係る所得の特別控除に関する明細書"
        '
        'pnlTokuteiKikin
        '
        Me.pnlTokuteiKikin.Controls.Add(Me.JalnorexLine56)
        Me.pnlTokuteiKikin.Controls.Add(Me.JalnorexLine55)
        Me.pnlTokuteiKikin.Controls.Add(Me.JalnorexLine59)
        Me.pnlTokuteiKikin.Controls.Add(Me.JalnorexLine62)
        Me.pnlTokuteiKikin.Controls.Add(Me.dgdTokuteiKikin)
        Me.pnlTokuteiKikin.Controls.Add(Me.lblTokuteiKikinTitle)
        Me.pnlTokuteiKikin.Location = New System.Drawing.Point(0, 709)
        Me.pnlTokuteiKikin.Name = "pnlTokuteiKikin"
        Me.pnlTokuteiKikin.Size = New System.Drawing.Size(815, 281)
        Me.pnlTokuteiKikin.TabIndex = 13
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(2, 279)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(811, 2)
        Me.JalnorexLine56.TabIndex = 1927
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.LineWidth = 2
        Me.JalnorexLine55.Location = New System.Drawing.Point(2, 46)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(811, 2)
        Me.JalnorexLine55.TabIndex = 1926
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.LineWidth = 2
        Me.JalnorexLine59.Location = New System.Drawing.Point(813, 46)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(2, 235)
        Me.JalnorexLine59.TabIndex = 2046
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.LineWidth = 2
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 46)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(2, 235)
        Me.JalnorexLine62.TabIndex = 2047
        Me.JalnorexLine62.TabStop = False
        '
        'dgdTokuteiKikin
        '
        Me.dgdTokuteiKikin.AllowTabsResize = False
        Me.dgdTokuteiKikin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdTokuteiKikin.Controls.Add(Me.shtTokuteiKikin)
        Me.dgdTokuteiKikin.KeepHighlighted = False
        Me.dgdTokuteiKikin.Location = New System.Drawing.Point(0, 47)
        Me.dgdTokuteiKikin.Name = "dgdTokuteiKikin"
        Me.dgdTokuteiKikin.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdTokuteiKikin.ShowTabs = False
        Me.dgdTokuteiKikin.Size = New System.Drawing.Size(814, 235)
        Me.dgdTokuteiKikin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdTokuteiKikin.TabIndex = 14
        '
        'shtTokuteiKikin
        '
        Me.shtTokuteiKikin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTokuteiKikin.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtTokuteiKikin.Data = CType(resources.GetObject("shtTokuteiKikin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTokuteiKikin.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtTokuteiKikin.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SelectList
        Me.shtTokuteiKikin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTokuteiKikin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTokuteiKikin.Location = New System.Drawing.Point(0, 0)
        Me.shtTokuteiKikin.Name = "shtTokuteiKikin"
        Me.shtTokuteiKikin.Size = New System.Drawing.Size(814, 235)
        Me.shtTokuteiKikin.TabIndex = 15
        Me.shtTokuteiKikin.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTokuteiKikinTitle
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikinTitle.Appearance = Appearance10
        Me.lblTokuteiKikinTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTokuteiKikinTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTokuteiKikinTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikinTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTokuteiKikinTitle.Name = "lblTokuteiKikinTitle"
        Me.lblTokuteiKikinTitle.Size = New System.Drawing.Size(815, 46)
        Me.lblTokuteiKikinTitle.TabIndex = 5
        Me.lblTokuteiKikinTitle.Text = "Ⅲ　特定の基金に対する負担金等の損金算入に関する明細書"
        '
        'pnlShaho
        '
        Me.pnlShaho.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinLimitGaku2_1)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinGakuCalc2)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine65)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine64)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinGakuCalc1)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine2)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine52)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine14)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine8)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinLimitGakuCalc)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine1)
        Me.pnlShaho.Controls.Add(Me.txtSonkinKeihiTotalGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihiTotalGaku3)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihiTotalGaku2)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihiTotalGaku1)
        Me.pnlShaho.Controls.Add(Me.txtSonkinKeihi4000OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi4000OverGaku4)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi4000OverGaku3)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi4000OverGaku2)
        Me.pnlShaho.Controls.Add(Me.linSonkinKeihi4000OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi4000OverGaku1)
        Me.pnlShaho.Controls.Add(Me.txtSonkinKeihi3000OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi3000OverGaku4)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi3000OverGaku3)
        Me.pnlShaho.Controls.Add(Me.linSonkinKeihi3000OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi3000OverGaku2)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi3000OverGaku1)
        Me.pnlShaho.Controls.Add(Me.txtSonkinKeihi2500OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi2500OverGaku4)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi2500OverGaku3)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi2500OverGaku2)
        Me.pnlShaho.Controls.Add(Me.linSonkinKeihi2500OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi2500OverGaku1)
        Me.pnlShaho.Controls.Add(Me.lblYen4)
        Me.pnlShaho.Controls.Add(Me.txtSonkinKeihi2500Gaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi2500Gaku4)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi2500Gaku3)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi2500Gaku2)
        Me.pnlShaho.Controls.Add(Me.linSonkinKeihi2500Gaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihi2500Gaku1)
        Me.pnlShaho.Controls.Add(Me.txtSonkinShunyuTotalGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyuTotalGaku3)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyuTotalGaku2)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyuTotalGaku1)
        Me.pnlShaho.Controls.Add(Me.txtSonkinShunyu4000OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu4000OverGaku3)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu4000OverGaku2)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu4000OverGaku1)
        Me.pnlShaho.Controls.Add(Me.txtSonkinShunyu3000OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu3000OverGaku3)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu3000OverGaku2)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu3000OverGaku1)
        Me.pnlShaho.Controls.Add(Me.txtSonkinShunyu2500OverGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu2500OverGaku3)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu2500OverGaku2)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu2500OverGaku1)
        Me.pnlShaho.Controls.Add(Me.lblYen3)
        Me.pnlShaho.Controls.Add(Me.txtSonkinShunyu2500Gaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu2500Gaku2)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyu2500Gaku1)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine21)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine20)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine19)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine17)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine16)
        Me.pnlShaho.Controls.Add(Me.lblSonkinKeihiGaku)
        Me.pnlShaho.Controls.Add(Me.lblSonkinShunyuGaku)
        Me.pnlShaho.Controls.Add(Me.txtShahoSonkinGaku)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinGaku3)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinGaku2)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinGaku1)
        Me.pnlShaho.Controls.Add(Me.txtShahoSonkinShahoKeihiGaku)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinShahoKeihiGaku3)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinShahoKeihiGaku1)
        Me.pnlShaho.Controls.Add(Me.lblYen2)
        Me.pnlShaho.Controls.Add(Me.txtShahoSonkinKeihiGaku)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinKeihiGaku2)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinKeihiGaku1)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine11)
        Me.pnlShaho.Controls.Add(Me.txtShahoSonkinLimitGaku)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinLimitGaku3)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinLimitGaku2)
        Me.pnlShaho.Controls.Add(Me.lblShahoSonkinLimitGaku1)
        Me.pnlShaho.Controls.Add(Me.txtShahoShinryoShahoGaku)
        Me.pnlShaho.Controls.Add(Me.lblShahoShinryoShahoGaku3)
        Me.pnlShaho.Controls.Add(Me.lblShahoShinryoShahoGaku1)
        Me.pnlShaho.Controls.Add(Me.lblYen1)
        Me.pnlShaho.Controls.Add(Me.lblShahoShinryoGaku2)
        Me.pnlShaho.Controls.Add(Me.txtShahoShinryoGaku)
        Me.pnlShaho.Controls.Add(Me.lblShahoShinryoGaku1)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine18)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine7)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine6)
        Me.pnlShaho.Controls.Add(Me.lblShahoTitle)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine5)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine9)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine10)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine12)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine13)
        Me.pnlShaho.Controls.Add(Me.JalnorexLine15)
        Me.pnlShaho.Location = New System.Drawing.Point(0, 0)
        Me.pnlShaho.Name = "pnlShaho"
        Me.pnlShaho.Size = New System.Drawing.Size(815, 521)
        Me.pnlShaho.TabIndex = 1
        '
        'lblShahoSonkinLimitGaku2_1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Top"
        Me.lblShahoSonkinLimitGaku2_1.Appearance = Appearance11
        Me.lblShahoSonkinLimitGaku2_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoSonkinLimitGaku2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinLimitGaku2_1.JustifyPaddingLeft = 1
        Me.lblShahoSonkinLimitGaku2_1.JustifyPaddingRight = 1
        Me.lblShahoSonkinLimitGaku2_1.Location = New System.Drawing.Point(2, 174)
        Me.lblShahoSonkinLimitGaku2_1.Name = "lblShahoSonkinLimitGaku2_1"
        Me.lblShahoSonkinLimitGaku2_1.Size = New System.Drawing.Size(237, 15)
        Me.lblShahoSonkinLimitGaku2_1.TabIndex = 2052
        Me.lblShahoSonkinLimitGaku2_1.Text = "((1)の金額が7,000万円超である場合は0)"
        '
        'lblShahoSonkinGakuCalc2
        '
        Me.lblShahoSonkinGakuCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinGakuCalc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShahoSonkinGakuCalc2.IsVertical = True
        Me.lblShahoSonkinGakuCalc2.Location = New System.Drawing.Point(423, 49)
        Me.lblShahoSonkinGakuCalc2.Name = "lblShahoSonkinGakuCalc2"
        Me.lblShahoSonkinGakuCalc2.Size = New System.Drawing.Size(16, 140)
        Me.lblShahoSonkinGakuCalc2.TabIndex = 2051
        Me.lblShahoSonkinGakuCalc2.TabStop = False
        Me.lblShahoSonkinGakuCalc2.Text = "の　　　計　　　算"
        Me.lblShahoSonkinGakuCalc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(441, 142)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(373, 1)
        Me.JalnorexLine65.TabIndex = 2050
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(441, 254)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(373, 1)
        Me.JalnorexLine64.TabIndex = 2049
        Me.JalnorexLine64.TabStop = False
    End Sub

End Class
