Partial Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShakaiHokenSeishinHoken
        '
        Me.txtShakaiHokenSeishinHoken.TabIndex = 25
        Me.txtShakaiHokenSeishinHoken.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenSeishinHoken.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenSeishinHoken.Value = Nothing
        '
        'txtShakaiHokenChugokuZanryuJiritsuShien
        '
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.Location = New System.Drawing.Point(277, 465)
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.Name = "txtShakaiHokenChugokuZanryuJiritsuShien"
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.TabIndex = 24
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenChugokuZanryuJiritsuShien.Value = Nothing
        '
        'lblShakaiHokenSeikatsuHogo
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenSeikatsuHogo.Appearance = Appearance1
        Me.lblShakaiHokenSeikatsuHogo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenSeikatsuHogo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenSeikatsuHogo.JustifyFull = True
        Me.lblShakaiHokenSeikatsuHogo.Location = New System.Drawing.Point(29, 432)
        Me.lblShakaiHokenSeikatsuHogo.Name = "lblShakaiHokenSeikatsuHogo"
        Me.lblShakaiHokenSeikatsuHogo.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenSeikatsuHogo.TabIndex = 2519
        Me.lblShakaiHokenSeikatsuHogo.Text = "生活保護法"
        '
        'txtShakaiHokenSeikatsuHogo
        '
        Me.txtShakaiHokenSeikatsuHogo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenSeikatsuHogo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenSeikatsuHogo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenSeikatsuHogo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenSeikatsuHogo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenSeikatsuHogo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenSeikatsuHogo.Location = New System.Drawing.Point(277, 430)
        Me.txtShakaiHokenSeikatsuHogo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenSeikatsuHogo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenSeikatsuHogo.Name = "txtShakaiHokenSeikatsuHogo"
        Me.txtShakaiHokenSeikatsuHogo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenSeikatsuHogo.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenSeikatsuHogo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenSeikatsuHogo.TabIndex = 23
        Me.txtShakaiHokenSeikatsuHogo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenSeikatsuHogo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenSeikatsuHogo.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine25.Location = New System.Drawing.Point(25, 422)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine25.TabIndex = 2517
        Me.JalnorexLine25.TabStop = False
        '
        'lblShakaiHokenGenbakuHibakushaEngo1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenGenbakuHibakushaEngo1.Appearance = Appearance2
        Me.lblShakaiHokenGenbakuHibakushaEngo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenGenbakuHibakushaEngo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenGenbakuHibakushaEngo1.JustifyFull = True
        Me.lblShakaiHokenGenbakuHibakushaEngo1.Location = New System.Drawing.Point(29, 390)
        Me.lblShakaiHokenGenbakuHibakushaEngo1.Name = "lblShakaiHokenGenbakuHibakushaEngo1"
        Me.lblShakaiHokenGenbakuHibakushaEngo1.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenGenbakuHibakushaEngo1.TabIndex = 2516
        Me.lblShakaiHokenGenbakuHibakushaEngo1.Text = "原子爆弾被爆者に対する"
        '
        'txtShakaiHokenGenbakuHibakushaEngo
        '
        Me.txtShakaiHokenGenbakuHibakushaEngo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenGenbakuHibakushaEngo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenGenbakuHibakushaEngo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenGenbakuHibakushaEngo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenGenbakuHibakushaEngo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenGenbakuHibakushaEngo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenGenbakuHibakushaEngo.Location = New System.Drawing.Point(277, 395)
        Me.txtShakaiHokenGenbakuHibakushaEngo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenGenbakuHibakushaEngo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenGenbakuHibakushaEngo.Name = "txtShakaiHokenGenbakuHibakushaEngo"
        Me.txtShakaiHokenGenbakuHibakushaEngo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenGenbakuHibakushaEngo.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenGenbakuHibakushaEngo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenGenbakuHibakushaEngo.TabIndex = 22
        Me.txtShakaiHokenGenbakuHibakushaEngo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenGenbakuHibakushaEngo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenGenbakuHibakushaEngo.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine26.Location = New System.Drawing.Point(25, 387)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine26.TabIndex = 2514
        Me.JalnorexLine26.TabStop = False
        '
        'lblShakaiHokenJidoFukushi
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenJidoFukushi.Appearance = Appearance3
        Me.lblShakaiHokenJidoFukushi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenJidoFukushi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenJidoFukushi.JustifyFull = True
        Me.lblShakaiHokenJidoFukushi.Location = New System.Drawing.Point(29, 362)
        Me.lblShakaiHokenJidoFukushi.Name = "lblShakaiHokenJidoFukushi"
        Me.lblShakaiHokenJidoFukushi.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenJidoFukushi.TabIndex = 2513
        Me.lblShakaiHokenJidoFukushi.Text = "児童福祉法"
        '
        'txtShakaiHokenJidoFukushi
        '
        Me.txtShakaiHokenJidoFukushi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenJidoFukushi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenJidoFukushi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenJidoFukushi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenJidoFukushi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenJidoFukushi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenJidoFukushi.Location = New System.Drawing.Point(277, 360)
        Me.txtShakaiHokenJidoFukushi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenJidoFukushi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenJidoFukushi.Name = "txtShakaiHokenJidoFukushi"
        Me.txtShakaiHokenJidoFukushi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenJidoFukushi.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenJidoFukushi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenJidoFukushi.TabIndex = 21
        Me.txtShakaiHokenJidoFukushi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenJidoFukushi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenJidoFukushi.Value = Nothing
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine27.Location = New System.Drawing.Point(25, 352)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine27.TabIndex = 2511
        Me.JalnorexLine27.TabStop = False
        '
        'lblShakaiHokenBoshiHogo
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenBoshiHogo.Appearance = Appearance4
        Me.lblShakaiHokenBoshiHogo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenBoshiHogo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenBoshiHogo.JustifyFull = True
        Me.lblShakaiHokenBoshiHogo.Location = New System.Drawing.Point(29, 327)
        Me.lblShakaiHokenBoshiHogo.Name = "lblShakaiHokenBoshiHogo"
        Me.lblShakaiHokenBoshiHogo.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenBoshiHogo.TabIndex = 2510
        Me.lblShakaiHokenBoshiHogo.Text = "母子保健法"
        '
        'txtShakaiHokenBoshiHogo
        '
        Me.txtShakaiHokenBoshiHogo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenBoshiHogo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenBoshiHogo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenBoshiHogo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenBoshiHogo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenBoshiHogo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenBoshiHogo.Location = New System.Drawing.Point(277, 325)
        Me.txtShakaiHokenBoshiHogo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenBoshiHogo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenBoshiHogo.Name = "txtShakaiHokenBoshiHogo"
        Me.txtShakaiHokenBoshiHogo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenBoshiHogo.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenBoshiHogo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenBoshiHogo.TabIndex = 20
        Me.txtShakaiHokenBoshiHogo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenBoshiHogo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenBoshiHogo.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine32.Location = New System.Drawing.Point(25, 317)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine32.TabIndex = 2507
        Me.JalnorexLine32.TabStop = False
        '
        'lblShakaiHokenSenshobyoshaTokubetsu
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenSenshobyoshaTokubetsu.Appearance = Appearance5
        Me.lblShakaiHokenSenshobyoshaTokubetsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenSenshobyoshaTokubetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenSenshobyoshaTokubetsu.JustifyFull = True
        Me.lblShakaiHokenSenshobyoshaTokubetsu.Location = New System.Drawing.Point(29, 292)
        Me.lblShakaiHokenSenshobyoshaTokubetsu.Name = "lblShakaiHokenSenshobyoshaTokubetsu"
        Me.lblShakaiHokenSenshobyoshaTokubetsu.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenSenshobyoshaTokubetsu.TabIndex = 2506
        Me.lblShakaiHokenSenshobyoshaTokubetsu.Text = "戦傷病者特別援護法"
        '
        'txtShakaiHokenSenshobyoshaTokubetsu
        '
        Me.txtShakaiHokenSenshobyoshaTokubetsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenSenshobyoshaTokubetsu.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenSenshobyoshaTokubetsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenSenshobyoshaTokubetsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenSenshobyoshaTokubetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenSenshobyoshaTokubetsu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenSenshobyoshaTokubetsu.Location = New System.Drawing.Point(277, 290)
        Me.txtShakaiHokenSenshobyoshaTokubetsu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenSenshobyoshaTokubetsu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenSenshobyoshaTokubetsu.Name = "txtShakaiHokenSenshobyoshaTokubetsu"
        Me.txtShakaiHokenSenshobyoshaTokubetsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenSenshobyoshaTokubetsu.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenSenshobyoshaTokubetsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenSenshobyoshaTokubetsu.TabIndex = 19
        Me.txtShakaiHokenSenshobyoshaTokubetsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenSenshobyoshaTokubetsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenSenshobyoshaTokubetsu.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine33.Location = New System.Drawing.Point(25, 282)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine33.TabIndex = 2503
        Me.JalnorexLine33.TabStop = False
        '
        'lblShakaiHokenShigakuKyoshokuinKyosai
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.Appearance = Appearance6
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.JustifyFull = True
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.Location = New System.Drawing.Point(29, 257)
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.Name = "lblShakaiHokenShigakuKyoshokuinKyosai"
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.TabIndex = 2502
        Me.lblShakaiHokenShigakuKyoshokuinKyosai.Text = "私立学校教職員共済法"
        '
        'txtShakaiHokenShigakuKyoshokuinKyosai
        '
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.Location = New System.Drawing.Point(277, 255)
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.Name = "txtShakaiHokenShigakuKyoshokuinKyosai"
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.TabIndex = 18
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenShigakuKyoshokuinKyosai.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine34.Location = New System.Drawing.Point(25, 247)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine34.TabIndex = 2500
        Me.JalnorexLine34.TabStop = False
        '
        'lblShakaiHokenChihoKomuinKyosaiKumiai
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.Appearance = Appearance7
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.JustifyFull = True
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.Location = New System.Drawing.Point(29, 222)
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.Name = "lblShakaiHokenChihoKomuinKyosaiKumiai"
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.TabIndex = 2499
        Me.lblShakaiHokenChihoKomuinKyosaiKumiai.Text = "地方公務員等共済組合法"
        '
        'txtShakaiHokenChihoKomuinKyosaiKumiai
        '
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.Location = New System.Drawing.Point(277, 220)
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.Name = "txtShakaiHokenChihoKomuinKyosaiKumiai"
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.TabIndex = 17
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenChihoKomuinKyosaiKumiai.Value = Nothing
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine36.Location = New System.Drawing.Point(25, 212)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine36.TabIndex = 2496
        Me.JalnorexLine36.TabStop = False
        '
        'lblShakaiHokenBoeishoShokuinKyuyo1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.Appearance = Appearance8
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.JustifyFull = True
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.Location = New System.Drawing.Point(29, 180)
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.Name = "lblShakaiHokenBoeishoShokuinKyuyo1"
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.TabIndex = 2495
        Me.lblShakaiHokenBoeishoShokuinKyuyo1.Text = "防衛省の職員の給与等に"
        '
        'txtShakaiHokenBoeishoShokuinKyuyo
        '
        Me.txtShakaiHokenBoeishoShokuinKyuyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenBoeishoShokuinKyuyo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenBoeishoShokuinKyuyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenBoeishoShokuinKyuyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenBoeishoShokuinKyuyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenBoeishoShokuinKyuyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenBoeishoShokuinKyuyo.Location = New System.Drawing.Point(277, 185)
        Me.txtShakaiHokenBoeishoShokuinKyuyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenBoeishoShokuinKyuyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenBoeishoShokuinKyuyo.Name = "txtShakaiHokenBoeishoShokuinKyuyo"
        Me.txtShakaiHokenBoeishoShokuinKyuyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaiHokenBoeishoShokuinKyuyo.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenBoeishoShokuinKyuyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenBoeishoShokuinKyuyo.TabIndex = 16
        Me.txtShakaiHokenBoeishoShokuinKyuyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenBoeishoShokuinKyuyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenBoeishoShokuinKyuyo.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine39.Location = New System.Drawing.Point(25, 177)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine39.TabIndex = 2493
        Me.JalnorexLine39.TabStop = False
        '
        'lblShakaiHokenKokkaKomuinKyosaiKumiai
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.Appearance = Appearance9
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.JustifyFull = True
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.Location = New System.Drawing.Point(29, 152)
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.Name = "lblShakaiHokenKokkaKomuinKyosaiKumiai"
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.TabIndex = 2492
        Me.lblShakaiHokenKokkaKomuinKyosaiKumiai.Text = "国家公務員共済組合法"
        '
        'txtShakaiHokenKokkaKomuinKyosaiKumiai
        '
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.Location = New System.Drawing.Point(277, 150)
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.Name = "txtShakaiHokenKokkaKomuinKyosaiKumiai"
    End Sub
End Class
