Partial Public Class frmHtsC06x11
    Inherits frmHtsTreePageBase
    '
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    '

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim lblKessonJogaiGakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblChoseimaeKessonYokukiKurikoshiNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuKojogoGakuBeforeNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuKojogoGakuAfterNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblChoseimaeKessonYokukiKurikoshi1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKessonJogaiGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShizaiTeikyoOtherGakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblRiekiTotalNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblRiekiTotal_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShizaiTeikyoOtherGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShizaiTeikyoGakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShizaiTeikyoGaku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblYen1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSaimuMenjoGakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSaimuMenjoGaku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSaimuMenjoRiekiUchiwake_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShihonTotal2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSashihikiKessonGaku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKessonGakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'lblTokiKojoGakuJodan1
        '
        Me.lblTokiKojoGakuJodan1.Text = "④、⑧又は⑨のうち最も少な"
        'lblKessonJogaiGakuNo
        '
        lblKessonJogaiGakuNo_Appearance.TextHAlignAsString = "Center"
        lblKessonJogaiGakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGakuNo.Appearance = lblKessonJogaiGakuNo_Appearance
        Me.lblKessonJogaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGakuNo.Location = New System.Drawing.Point(630, 250)
        Me.lblKessonJogaiGakuNo.Name = "lblKessonJogaiGakuNo"
        Me.lblKessonJogaiGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblKessonJogaiGakuNo.TabIndex = 1393
        Me.lblKessonJogaiGakuNo.Text = "⑭"
        '
        'lblChoseimaeKessonYokukiKurikoshiNo
        '
        lblChoseimaeKessonYokukiKurikoshiNo_Appearance.TextHAlignAsString = "Center"
        lblChoseimaeKessonYokukiKurikoshiNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Appearance = lblChoseimaeKessonYokukiKurikoshiNo_Appearance
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Location = New System.Drawing.Point(630, 201)
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Name = "lblChoseimaeKessonYokukiKurikoshiNo"
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Size = New System.Drawing.Size(18, 34)
        Me.lblChoseimaeKessonYokukiKurikoshiNo.TabIndex = 1392
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Text = "⑬"
        '
        'lblShotokuKojogoGakuBeforeNo
        '
        lblShotokuKojogoGakuBeforeNo_Appearance.TextHAlignAsString = "Center"
        lblShotokuKojogoGakuBeforeNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuBeforeNo.Appearance = lblShotokuKojogoGakuBeforeNo_Appearance
        Me.lblShotokuKojogoGakuBeforeNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuBeforeNo.Location = New System.Drawing.Point(630, 57)
        Me.lblShotokuKojogoGakuBeforeNo.Name = "lblShotokuKojogoGakuBeforeNo"
        Me.lblShotokuKojogoGakuBeforeNo.Size = New System.Drawing.Size(18, 34)
        Me.lblShotokuKojogoGakuBeforeNo.TabIndex = 1391
        Me.lblShotokuKojogoGakuBeforeNo.Text = "⑩"
        '
        'lblShotokuKojogoGakuAfterNo
        '
        lblShotokuKojogoGakuAfterNo_Appearance.TextHAlignAsString = "Center"
        lblShotokuKojogoGakuAfterNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuAfterNo.Appearance = lblShotokuKojogoGakuAfterNo_Appearance
        Me.lblShotokuKojogoGakuAfterNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuAfterNo.Location = New System.Drawing.Point(630, 10)
        Me.lblShotokuKojogoGakuAfterNo.Name = "lblShotokuKojogoGakuAfterNo"
        Me.lblShotokuKojogoGakuAfterNo.Size = New System.Drawing.Size(18, 34)
        Me.lblShotokuKojogoGakuAfterNo.TabIndex = 1390
        Me.lblShotokuKojogoGakuAfterNo.Text = "⑨"
        '
        'txtKessonJogaiGaku
        '
        Me.txtKessonJogaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonJogaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKessonJogaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonJogaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonJogaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGaku.Location = New System.Drawing.Point(655, 257)
        Me.txtKessonJogaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonJogaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonJogaiGaku.Name = "txtKessonJogaiGaku"
        Me.txtKessonJogaiGaku.ReadOnly = True
        Me.txtKessonJogaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtKessonJogaiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKessonJogaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGaku.TabIndex = 13
        Me.txtKessonJogaiGaku.TabStop = False
        Me.txtKessonJogaiGaku.Value = Nothing
        '
        'lblChoseimaeKessonYokukiKurikoshi1
        '
        lblChoseimaeKessonYokukiKurikoshi1_Appearance.TextVAlignAsString = "Middle"
        Me.lblChoseimaeKessonYokukiKurikoshi1.Appearance = lblChoseimaeKessonYokukiKurikoshi1_Appearance
        Me.lblChoseimaeKessonYokukiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseimaeKessonYokukiKurikoshi1.Location = New System.Drawing.Point(415, 204)
        Me.lblChoseimaeKessonYokukiKurikoshi1.Name = "lblChoseimaeKessonYokukiKurikoshi1"
        Me.lblChoseimaeKessonYokukiKurikoshi1.Size = New System.Drawing.Size(210, 16)
        Me.lblChoseimaeKessonYokukiKurikoshi1.TabIndex = 1386
        Me.lblChoseimaeKessonYokukiKurikoshi1.Text = "調整前の欠損金額等の翌期繰越額"
        '
        'lblKessonJogaiGaku1
        '
        lblKessonJogaiGaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku1.Appearance = lblKessonJogaiGaku1_Appearance
        Me.lblKessonJogaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku1.Location = New System.Drawing.Point(416, 250)
        Me.lblKessonJogaiGaku1.Name = "lblKessonJogaiGaku1"
        Me.lblKessonJogaiGaku1.Size = New System.Drawing.Size(210, 16)
        Me.lblKessonJogaiGaku1.TabIndex = 1385
        Me.lblKessonJogaiGaku1.Text = "欠損金額等からないものとする"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Col
        Me.JalnorexLine9.Location = New System.Drawing.Point(628, 2)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 288)
        Me.JalnorexLine9.TabIndex = 1384
        Me.JalnorexLine9.TabStop = False
        '
        'lblShizaiTeikyoOtherGakuNo
        '
        lblShizaiTeikyoOtherGakuNo_Appearance.TextHAlignAsString = "Center"
        lblShizaiTeikyoOtherGakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoOtherGakuNo.Appearance = lblShizaiTeikyoOtherGakuNo_Appearance
        Me.lblShizaiTeikyoOtherGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiTeikyoOtherGakuNo.Location = New System.Drawing.Point(248, 105)
        Me.lblShizaiTeikyoOtherGakuNo.Name = "lblShizaiTeikyoOtherGakuNo"
        Me.lblShizaiTeikyoOtherGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblShizaiTeikyoOtherGakuNo.TabIndex = 1379
        Me.lblShizaiTeikyoOtherGakuNo.Text = "③"
        '
        'txtRiekiTotal
        '
        Me.txtRiekiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtRiekiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtRiekiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtRiekiTotal.Location = New System.Drawing.Point(273, 160)
        Me.txtRiekiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRiekiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRiekiTotal.Name = "txtRiekiTotal"
        Me.txtRiekiTotal.ReadOnly = True
        Me.txtRiekiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtRiekiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtRiekiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotal.TabIndex = 3
        Me.txtRiekiTotal.TabStop = False
        Me.txtRiekiTotal.Value = Nothing
        '
        'lblRiekiTotalNo
        '
        lblRiekiTotalNo_Appearance.TextHAlignAsString = "Center"
        lblRiekiTotalNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblRiekiTotalNo.Appearance = lblRiekiTotalNo_Appearance
        Me.lblRiekiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTotalNo.Location = New System.Drawing.Point(248, 153)
        Me.lblRiekiTotalNo.Name = "lblRiekiTotalNo"
        Me.lblRiekiTotalNo.Size = New System.Drawing.Size(18, 34)
        Me.lblRiekiTotalNo.TabIndex = 1381
        Me.lblRiekiTotalNo.Text = "④"
        '
        'lblRiekiTotal
        '
        lblRiekiTotal_Appearance.TextVAlignAsString = "Middle"
        Me.lblRiekiTotal.Appearance = lblRiekiTotal_Appearance
        Me.lblRiekiTotal.Location = New System.Drawing.Point(31, 163)
        Me.lblRiekiTotal.Name = "lblRiekiTotal"
        Me.lblRiekiTotal.Size = New System.Drawing.Size(212, 16)
        Me.lblRiekiTotal.TabIndex = 1380
        Me.lblRiekiTotal.Text = "計　(①+②+③)"
        '
        'txtShizaiTeikyoOtherGaku
        '
        Me.txtShizaiTeikyoOtherGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShizaiTeikyoOtherGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShizaiTeikyoOtherGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtShizaiTeikyoOtherGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShizaiTeikyoOtherGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShizaiTeikyoOtherGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShizaiTeikyoOtherGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShizaiTeikyoOtherGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShizaiTeikyoOtherGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShizaiTeikyoOtherGaku.Location = New System.Drawing.Point(273, 112)
        Me.txtShizaiTeikyoOtherGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShizaiTeikyoOtherGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShizaiTeikyoOtherGaku.Name = "txtShizaiTeikyoOtherGaku"
        Me.txtShizaiTeikyoOtherGaku.ReadOnly = True
        Me.txtShizaiTeikyoOtherGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShizaiTeikyoOtherGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShizaiTeikyoOtherGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShizaiTeikyoOtherGaku.TabIndex = 2
        Me.txtShizaiTeikyoOtherGaku.TabStop = False
        Me.txtShizaiTeikyoOtherGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShizaiTeikyoOtherGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShizaiTeikyoOtherGaku.Value = Nothing
        '
        'lblShizaiTeikyoOtherGaku1
        '
        lblShizaiTeikyoOtherGaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoOtherGaku1.Appearance = lblShizaiTeikyoOtherGaku1_Appearance
        Me.lblShizaiTeikyoOtherGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiTeikyoOtherGaku1.Location = New System.Drawing.Point(31, 106)
        Me.lblShizaiTeikyoOtherGaku1.Name = "lblShizaiTeikyoOtherGaku1"
        Me.lblShizaiTeikyoOtherGaku1.Size = New System.Drawing.Size(212, 16)
        Me.lblShizaiTeikyoOtherGaku1.TabIndex = 1378
        Me.lblShizaiTeikyoOtherGaku1.Text = "私財提供を受けた金銭以外"
        '
        'txtShizaiTeikyoGaku
        '
        Me.txtShizaiTeikyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShizaiTeikyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShizaiTeikyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtShizaiTeikyoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShizaiTeikyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShizaiTeikyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShizaiTeikyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShizaiTeikyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShizaiTeikyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShizaiTeikyoGaku.Location = New System.Drawing.Point(273, 64)
        Me.txtShizaiTeikyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShizaiTeikyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShizaiTeikyoGaku.Name = "txtShizaiTeikyoGaku"
        Me.txtShizaiTeikyoGaku.ReadOnly = True
        Me.txtShizaiTeikyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShizaiTeikyoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShizaiTeikyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShizaiTeikyoGaku.TabIndex = 1
        Me.txtShizaiTeikyoGaku.TabStop = False
        Me.txtShizaiTeikyoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShizaiTeikyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShizaiTeikyoGaku.Value = Nothing
        '
        'txtSaimuMenjoGaku
        '
        Me.txtSaimuMenjoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaimuMenjoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaimuMenjoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtSaimuMenjoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaimuMenjoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaimuMenjoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaimuMenjoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSaimuMenjoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaimuMenjoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaimuMenjoGaku.Location = New System.Drawing.Point(273, 17)
        Me.txtSaimuMenjoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaimuMenjoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaimuMenjoGaku.Name = "txtSaimuMenjoGaku"
        Me.txtSaimuMenjoGaku.ReadOnly = True
        Me.txtSaimuMenjoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSaimuMenjoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaimuMenjoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSaimuMenjoGaku.TabIndex = 0
        Me.txtSaimuMenjoGaku.TabStop = False
        Me.txtSaimuMenjoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSaimuMenjoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSaimuMenjoGaku.Value = Nothing
        '
        'lblShizaiTeikyoGakuNo
        '
        lblShizaiTeikyoGakuNo_Appearance.TextHAlignAsString = "Center"
        lblShizaiTeikyoGakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoGakuNo.Appearance = lblShizaiTeikyoGakuNo_Appearance
        Me.lblShizaiTeikyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiTeikyoGakuNo.Location = New System.Drawing.Point(248, 57)
        Me.lblShizaiTeikyoGakuNo.Name = "lblShizaiTeikyoGakuNo"
        Me.lblShizaiTeikyoGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblShizaiTeikyoGakuNo.TabIndex = 1377
        Me.lblShizaiTeikyoGakuNo.Text = "②"
        '
        'lblShizaiTeikyoGaku
        '
        lblShizaiTeikyoGaku_Appearance.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoGaku.Appearance = lblShizaiTeikyoGaku_Appearance
        Me.lblShizaiTeikyoGaku.Location = New System.Drawing.Point(31, 52)
        Me.lblShizaiTeikyoGaku.Name = "lblShizaiTeikyoGaku"
        Me.lblShizaiTeikyoGaku.Size = New System.Drawing.Size(212, 45)
        Me.lblShizaiTeikyoGaku.TabIndex = 1376
        Me.lblShizaiTeikyoGaku.Text = "私財提供を受けた金銭の額"
        '
        'lblYen1
        '
        lblYen1_Appearance.TextHAlignAsString = "Center"
        lblYen1_Appearance.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = lblYen1_Appearance
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(395, 4)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(15, 15)
        Me.lblYen1.TabIndex = 1375
        Me.lblYen1.Text = "円"
        '
        'lblSaimuMenjoGakuNo
        '
        lblSaimuMenjoGakuNo_Appearance.TextHAlignAsString = "Center"
        lblSaimuMenjoGakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblSaimuMenjoGakuNo.Appearance = lblSaimuMenjoGakuNo_Appearance
        Me.lblSaimuMenjoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaimuMenjoGakuNo.Location = New System.Drawing.Point(248, 10)
        Me.lblSaimuMenjoGakuNo.Name = "lblSaimuMenjoGakuNo"
        Me.lblSaimuMenjoGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblSaimuMenjoGakuNo.TabIndex = 1374
        Me.lblSaimuMenjoGakuNo.Text = "①"
        '
        'lblSaimuMenjoGaku
        '
        lblSaimuMenjoGaku_Appearance.TextVAlignAsString = "Middle"
        Me.lblSaimuMenjoGaku.Appearance = lblSaimuMenjoGaku_Appearance
        Me.lblSaimuMenjoGaku.Location = New System.Drawing.Point(31, 5)
        Me.lblSaimuMenjoGaku.Name = "lblSaimuMenjoGaku"
        Me.lblSaimuMenjoGaku.Size = New System.Drawing.Size(212, 45)
        Me.lblSaimuMenjoGaku.TabIndex = 1373
        Me.lblSaimuMenjoGaku.Text = "債務の免除を受けた金額"
        '
        'lblSaimuMenjoRiekiUchiwake
        '
        lblSaimuMenjoRiekiUchiwake_Appearance.TextHAlignAsString = "Center"
        Me.lblSaimuMenjoRiekiUchiwake.Appearance = lblSaimuMenjoRiekiUchiwake_Appearance
        Me.lblSaimuMenjoRiekiUchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaimuMenjoRiekiUchiwake.Location = New System.Drawing.Point(2, 7)
        Me.lblSaimuMenjoRiekiUchiwake.Name = "lblSaimuMenjoRiekiUchiwake"
        Me.lblSaimuMenjoRiekiUchiwake.Size = New System.Drawing.Size(28, 184)
        Me.lblSaimuMenjoRiekiUchiwake.TabIndex = 1368
        Me.lblSaimuMenjoRiekiUchiwake.Text = "債務免除等による利益の内訳"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine7.Location = New System.Drawing.Point(30, 146)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine7.TabIndex = 1367
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine6.Location = New System.Drawing.Point(30, 50)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine6.TabIndex = 1366
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine5.Location = New System.Drawing.Point(30, 98)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(767, 1)
        Me.JalnorexLine5.TabIndex = 1365
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Col
        Me.JalnorexLine4.Location = New System.Drawing.Point(414, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine4.TabIndex = 1364
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine3.Location = New System.Drawing.Point(30, 338)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine3.TabIndex = 1363
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 386)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine2.TabIndex = 1362
        Me.JalnorexLine2.TabStop = False
        '
        'txtShihonTotal
        '
        Me.txtShihonTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtShihonTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShihonTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShihonTotal.Location = New System.Drawing.Point(286, 257)
        Me.txtShihonTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonTotal.Name = "txtShihonTotal"
        Me.txtShihonTotal.ReadOnly = True
        Me.txtShihonTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShihonTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtShihonTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonTotal.TabIndex = 5
        Me.txtShihonTotal.TabStop = False
        Me.txtShihonTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShihonTotal.Value = Nothing
        '
        'lblShihonTotal2
        '
        lblShihonTotal2_Appearance.TextVAlignAsString = "Middle"
        Me.lblShihonTotal2.Appearance = lblShihonTotal2_Appearance
        Me.lblShihonTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTotal2.Location = New System.Drawing.Point(31, 268)
        Me.lblShihonTotal2.Name = "lblShihonTotal2"
        Me.lblShihonTotal2.Size = New System.Drawing.Size(212, 16)
        Me.lblShihonTotal2.TabIndex = 1360
        Me.lblShihonTotal2.Text = "等の額　(プラスの場合は0)"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine47.Location = New System.Drawing.Point(30, 290)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(767, 1)
        Me.JalnorexLine47.TabIndex = 1357
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Col
        Me.JalnorexLine56.Location = New System.Drawing.Point(30, 2)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine56.TabIndex = 1340
        Me.JalnorexLine56.TabStop = False
        '
        'txtKessonGaku
        '
        Me.txtKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonGaku.Location = New System.Drawing.Point(273, 304)
        Me.txtKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonGaku.Name = "txtKessonGaku"
        Me.txtKessonGaku.ReadOnly = True
        Me.txtKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonGaku.TabIndex = 6
        Me.txtKessonGaku.TabStop = False
        Me.txtKessonGaku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Col
        Me.JalnorexLine25.Location = New System.Drawing.Point(246, 2)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine25.TabIndex = 1341
        Me.JalnorexLine25.TabStop = False
        '
        'lblSashihikiKessonGaku
        '
        lblSashihikiKessonGaku_Appearance.TextVAlignAsString = "Middle"
        Me.lblSashihikiKessonGaku.Appearance = lblSashihikiKessonGaku_Appearance
        Me.lblSashihikiKessonGaku.Location = New System.Drawing.Point(31, 355)
        Me.lblSashihikiKessonGaku.Name = "lblSashihikiKessonGaku"
        Me.lblSashihikiKessonGaku.Size = New System.Drawing.Size(212, 16)
        Me.lblSashihikiKessonGaku.TabIndex = 1353
        Me.lblSashihikiKessonGaku.Text = "差引欠損金額等　(⑤-⑥-⑦)"
        '
        'lblKessonGakuNo
        '
        lblKessonGakuNo_Appearance.TextHAlignAsString = "Center"
        lblKessonGakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblKessonGakuNo.Appearance = lblKessonGakuNo_Appearance
        Me.lblKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
