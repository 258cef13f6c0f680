Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim AppearanceSettingAllOfForm11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceSettingAllOfForm12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceSettingAllOfForm10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceSettingAllOfForm8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceSettingAllOfForm7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceSettingAllOfForm6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKojoGendoCalcChoseiForeignSashihikiShotoku
        '
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Location = New System.Drawing.Point(235, 675)
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Name = "txtKojoGendoCalcChoseiForeignSashihikiShotoku"
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.ReadOnly = True
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.TabIndex = 3
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.TabStop = False
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Value = Nothing
        '
        'lblKojoGendoCalcHikakuForeignShotoku1
        '
        AppearanceSettingAllOfForm11.TextHAlignAsString = "Center"
        AppearanceSettingAllOfForm11.TextVAlignAsString = "Bottom"
        Me.lblKojoGendoCalcHikakuForeignShotoku1.Appearance = AppearanceSettingAllOfForm11
        Me.lblKojoGendoCalcHikakuForeignShotoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcHikakuForeignShotoku1.JustifyFull = True
        Me.lblKojoGendoCalcHikakuForeignShotoku1.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcHikakuForeignShotoku1.Location = New System.Drawing.Point(44, 762)
        Me.lblKojoGendoCalcHikakuForeignShotoku1.Name = "lblKojoGendoCalcHikakuForeignShotoku1"
        Me.lblKojoGendoCalcHikakuForeignShotoku1.Size = New System.Drawing.Size(164, 16)
        Me.lblKojoGendoCalcHikakuForeignShotoku1.TabIndex = 848
        Me.lblKojoGendoCalcHikakuForeignShotoku1.Text = "調整国外所得金額"
        '
        'lblKojoGendoCalcShotokuGendogaku1
        '
        AppearanceSettingAllOfForm12.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcShotokuGendogaku1.Appearance = AppearanceSettingAllOfForm12
        Me.lblKojoGendoCalcShotokuGendogaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcShotokuGendogaku1.JustifyFull = True
        Me.lblKojoGendoCalcShotokuGendogaku1.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcShotokuGendogaku1.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcShotokuGendogaku1.Location = New System.Drawing.Point(80, 722)
        Me.lblKojoGendoCalcShotokuGendogaku1.Name = "lblKojoGendoCalcShotokuGendogaku1"
        Me.lblKojoGendoCalcShotokuGendogaku1.Size = New System.Drawing.Size(92, 21)
        Me.lblKojoGendoCalcShotokuGendogaku1.TabIndex = 847
        Me.lblKojoGendoCalcShotokuGendogaku1.Text = "(9)　× 90％"
        '
        'txtTokiShotoku
        '
        Me.txtTokiShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTokiShotoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtTokiShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiShotoku.Location = New System.Drawing.Point(235, 434)
        Me.txtTokiShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiShotoku.Name = "txtTokiShotoku"
        Me.txtTokiShotoku.ReadOnly = True
        Me.txtTokiShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtTokiShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShotoku.TabIndex = 3
        Me.txtTokiShotoku.TabStop = False
        Me.txtTokiShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiShotoku.Value = Nothing
        '
        'lblTokiShotoku1
        '
        AppearanceSettingAllOfForm10.TextHAlignAsString = "Center"
        AppearanceSettingAllOfForm10.TextVAlignAsString = "Bottom"
        Me.lblTokiShotoku1.Appearance = AppearanceSettingAllOfForm10
        Me.lblTokiShotoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShotoku1.JustifyFull = True
        Me.lblTokiShotoku1.JustifyPaddingLeft = 1
        Me.lblTokiShotoku1.Location = New System.Drawing.Point(112, 420)
        Me.lblTokiShotoku1.Name = "lblTokiShotoku1"
        Me.lblTokiShotoku1.Size = New System.Drawing.Size(20, 17)
        Me.lblTokiShotoku1.TabIndex = 839
        Me.lblTokiShotoku1.Text = "計"
        '
        'txtUnionLossSonkinFusannyugaku
        '
        Me.txtUnionLossSonkinFusannyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUnionLossSonkinFusannyugaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUnionLossSonkinFusannyugaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtUnionLossSonkinFusannyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUnionLossSonkinFusannyugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtUnionLossSonkinFusannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUnionLossSonkinFusannyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUnionLossSonkinFusannyugaku.Location = New System.Drawing.Point(235, 335)
        Me.txtUnionLossSonkinFusannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUnionLossSonkinFusannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUnionLossSonkinFusannyugaku.Name = "txtUnionLossSonkinFusannyugaku"
        Me.txtUnionLossSonkinFusannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUnionLossSonkinFusannyugaku.Size = New System.Drawing.Size(124, 21)
        Me.txtUnionLossSonkinFusannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtUnionLossSonkinFusannyugaku.TabIndex = 3
        Me.txtUnionLossSonkinFusannyugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtUnionLossSonkinFusannyugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUnionLossSonkinFusannyugaku.Value = Nothing
        '
        'lblUnionLossSonkinFusannyugaku1
        '
        AppearanceSettingAllOfForm8.TextHAlignAsString = "Center"
        AppearanceSettingAllOfForm8.TextVAlignAsString = "Bottom"
        Me.lblUnionLossSonkinFusannyugaku1.Appearance = AppearanceSettingAllOfForm8
        Me.lblUnionLossSonkinFusannyugaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnionLossSonkinFusannyugaku1.JustifyFull = True
        Me.lblUnionLossSonkinFusannyugaku1.JustifyPaddingLeft = 1
        Me.lblUnionLossSonkinFusannyugaku1.Location = New System.Drawing.Point(43, 327)
        Me.lblUnionLossSonkinFusannyugaku1.Name = "lblUnionLossSonkinFusannyugaku1"
        Me.lblUnionLossSonkinFusannyugaku1.Size = New System.Drawing.Size(164, 16)
        Me.lblUnionLossSonkinFusannyugaku1.TabIndex = 834
        Me.lblUnionLossSonkinFusannyugaku1.Text = "組合等損失額の損金不算入額"
        '
        'txtKessonKinTokiKojogaku
        '
        Me.txtKessonKinTokiKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinTokiKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinTokiKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinTokiKojogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtKessonKinTokiKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinTokiKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinTokiKojogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinTokiKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinTokiKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinTokiKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinTokiKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinTokiKojogaku.Location = New System.Drawing.Point(235, 188)
        Me.txtKessonKinTokiKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinTokiKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinTokiKojogaku.Name = "txtKessonKinTokiKojogaku"
        Me.txtKessonKinTokiKojogaku.ReadOnly = True
        Me.txtKessonKinTokiKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinTokiKojogaku.Size = New System.Drawing.Size(124, 21)
        Me.txtKessonKinTokiKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinTokiKojogaku.TabIndex = 0
        Me.txtKessonKinTokiKojogaku.TabStop = False
        Me.txtKessonKinTokiKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinTokiKojogaku.Value = Nothing
        '
        'lblKessonKinTokiKojogaku3
        '
        Appearance105.TextHAlignAsString = "Left"
        Appearance105.TextVAlignAsString = "Top"
        Me.lblKessonKinTokiKojogaku3.Appearance = Appearance105
        Me.lblKessonKinTokiKojogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinTokiKojogaku3.Location = New System.Drawing.Point(60, 203)
        Me.lblKessonKinTokiKojogaku3.Name = "lblKessonKinTokiKojogaku3"
        Me.lblKessonKinTokiKojogaku3.Size = New System.Drawing.Size(122, 13)
        Me.lblKessonKinTokiKojogaku3.TabIndex = 829
        Me.lblKessonKinTokiKojogaku3.Text = "(別表七(一)｢4の計｣)"
        '
        'lblKessonKinTokiKojogaku1
        '
        AppearanceSettingAllOfForm7.TextHAlignAsString = "Center"
        AppearanceSettingAllOfForm7.TextVAlignAsString = "Bottom"
        Me.lblKessonKinTokiKojogaku1.Appearance = AppearanceSettingAllOfForm7
        Me.lblKessonKinTokiKojogaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinTokiKojogaku1.JustifyFull = True
        Me.lblKessonKinTokiKojogaku1.JustifyPaddingLeft = 1
        Me.lblKessonKinTokiKojogaku1.Location = New System.Drawing.Point(43, 182)
        Me.lblKessonKinTokiKojogaku1.Name = "lblKessonKinTokiKojogaku1"
        Me.lblKessonKinTokiKojogaku1.Size = New System.Drawing.Size(165, 16)
        Me.lblKessonKinTokiKojogaku1.TabIndex = 827
        Me.lblKessonKinTokiKojogaku1.Text = "繰越欠損金の当期控除額"
        '
        'txtShotokuKingaku
        '
        Me.txtShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShotokuKingaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtShotokuKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKingaku.Location = New System.Drawing.Point(235, 141)
        Me.txtShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKingaku.Name = "txtShotokuKingaku"
        Me.txtShotokuKingaku.ReadOnly = True
        Me.txtShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKingaku.Size = New System.Drawing.Size(124, 21)
        Me.txtShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingaku.TabIndex = 0
        Me.txtShotokuKingaku.TabStop = False
        Me.txtShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuKingaku.Value = Nothing
        '
        'lblShotokuKingaku2
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblShotokuKingaku2.Appearance = Appearance4
        Me.lblShotokuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingaku2.Location = New System.Drawing.Point(67, 152)
        Me.lblShotokuKingaku2.Name = "lblShotokuKingaku2"
        Me.lblShotokuKingaku2.Size = New System.Drawing.Size(109, 15)
        Me.lblShotokuKingaku2.TabIndex = 825
        Me.lblShotokuKingaku2.Text = "(別表四｢52の①｣)"
        '
        'lblShotokuKingaku1
        '
        AppearanceSettingAllOfForm6.TextHAlignAsString = "Center"
        AppearanceSettingAllOfForm6.TextVAlignAsString = "Bottom"
        Me.lblShotokuKingaku1.Appearance = AppearanceSettingAllOfForm6
        Me.lblShotokuKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingaku1.JustifyFull = True
        Me.lblShotokuKingaku1.JustifyPaddingLeft = 1
        Me.lblShotokuKingaku1.Location = New System.Drawing.Point(42, 133)
        Me.lblShotokuKingaku1.Name = "lblShotokuKingaku1"
        Me.lblShotokuKingaku1.Size = New System.Drawing.Size(166, 16)
        Me.lblShotokuKingaku1.TabIndex = 823
        Me.lblShotokuKingaku1.Text = "所得金額又は欠損金額"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(42, 173)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine32.TabIndex = 808
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(23, 127)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine31.TabIndex = 807
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(1, 1139)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine29.TabIndex = 804
        Me.JalnorexLine29.TabStop = False
        '
        'txtHikazeiShotoku
        '
        Me.txtHikazeiShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikazeiShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHikazeiShotoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtHikazeiShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHikazeiShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikazeiShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHikazeiShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHikazeiShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHikazeiShotoku.Location = New System.Drawing.Point(693, 1106)
        Me.txtHikazeiShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikazeiShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikazeiShotoku.Name = "txtHikazeiShotoku"
        Me.txtHikazeiShotoku.ReadOnly = True
        Me.txtHikazeiShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHikazeiShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtHikazeiShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShotoku.TabIndex = 14
        Me.txtHikazeiShotoku.TabStop = False
        Me.txtHikazeiShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiShotoku.Value = Nothing
        '
        'txtForeignShotoku
        '
        Me.txtForeignShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtForeignShotoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtForeignShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtForeignShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtForeignShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtForeignShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtForeignShotoku.Location = New System.Drawing.Point(555, 1106)
        Me.txtForeignShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotoku.Name = "txtForeignShotoku"
        Me.txtForeignShotoku.ReadOnly = True
        Me.txtForeignShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtForeignShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotoku.TabIndex = 14
        Me.txtForeignShotoku.TabStop = False
        Me.txtForeignShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignShotoku.Value = Nothing
        '
        'txtGenzanSubHikazeiShotoku
        '
        Me.txtGenzanSubHikazeiShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenzanSubHikazeiShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenzanSubHikazeiShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtGenzanSubHikazeiShotoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtGenzanSubHikazeiShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGenzanSubHikazeiShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenzanSubHikazeiShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGenzanSubHikazeiShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGenzanSubHikazeiShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtGenzanSubHikazeiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenzanSubHikazeiShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGenzanSubHikazeiShotoku.Location = New System.Drawing.Point(693, 1060)
        Me.txtGenzanSubHikazeiShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGenzanSubHikazeiShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGenzanSubHikazeiShotoku.Name = "txtGenzanSubHikazeiShotoku"
        Me.txtGenzanSubHikazeiShotoku.ReadOnly = True
        Me.txtGenzanSubHikazeiShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGenzanSubHikazeiShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtGenzanSubHikazeiShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtGenzanSubHikazeiShotoku.TabIndex = 14
        Me.txtGenzanSubHikazeiShotoku.TabStop = False
        Me.txtGenzanSubHikazeiShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGenzanSubHikazeiShotoku.Value = Nothing
        '
        'txtGenzanSubForeignShotoku
        '
        Me.txtGenzanSubForeignShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenzanSubForeignShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenzanSubForeignShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtGenzanSubForeignShotoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtGenzanSubForeignShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGenzanSubForeignShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenzanSubForeignShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGenzanSubForeignShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGenzanSubForeignShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtGenzanSubForeignShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenzanSubForeignShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGenzanSubForeignShotoku.Location = New System.Drawing.Point(555, 1060)
        Me.txtGenzanSubForeignShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGenzanSubForeignShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGenzanSubForeignShotoku.Name = "txtGenzanSubForeignShotoku"
        Me.txtGenzanSubForeignShotoku.ReadOnly = True
        Me.txtGenzanSubForeignShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGenzanSubForeignShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtGenzanSubForeignShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtGenzanSubForeignShotoku.TabIndex = 14
        Me.txtGenzanSubForeignShotoku.TabStop = False
        Me.txtGenzanSubForeignShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGenzanSubForeignShotoku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(685, 587)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine25.TabIndex = 791
        Me.JalnorexLine25.TabStop = False
        '
        'txtKashidaoreKuriireForeign
        '
        Me.txtKashidaoreKuriireForeign.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashidaoreKuriireForeign.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKashidaoreKuriireForeign.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtKashidaoreKuriireForeign.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashidaoreKuriireForeign.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreKuriireForeign.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashidaoreKuriireForeign.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashidaoreKuriireForeign.Location = New System.Drawing.Point(555, 645)
        Me.txtKashidaoreKuriireForeign.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKashidaoreKuriireForeign.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKashidaoreKuriireForeign.Name = "txtKashidaoreKuriireForeign"
        Me.txtKashidaoreKuriireForeign.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashidaoreKuriireForeign.Size = New System.Drawing.Size(124, 21)
        Me.txtKashidaoreKuriireForeign.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreKuriireForeign.TabIndex = 15
        Me.txtKashidaoreKuriireForeign.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKashidaoreKuriireForeign.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKashidaoreKuriireForeign.Value = Nothing
        '
        'txtKashidaoreKuriireHikazei
        '
        Me.txtKashidaoreKuriireHikazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashidaoreKuriireHikazei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKashidaoreKuriireHikazei.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.txtKashidaoreKuriireHikazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashidaoreKuriireHikazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BothSides, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreKuriireHikazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
