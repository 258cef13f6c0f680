Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtChihoKojoGaku
        '
        Me.txtChihoKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChihoKojoGaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.RaisedThin
        Me.txtChihoKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoKojoGaku.Location = New System.Drawing.Point(666, 1264)
        Me.txtChihoKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoKojoGaku.Name = "txtChihoKojoGaku"
        Me.txtChihoKojoGaku.ReadOnly = True
        Me.txtChihoKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoKojoGaku.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoKojoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKojoGaku.TabIndex = 1012
        Me.txtChihoKojoGaku.TabStop = False
        Me.txtChihoKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChihoKojoGaku.Value = Nothing
        '
        'lblChihoKojoGakuNo
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblChihoKojoGakuNo.Appearance = Appearance66
        Me.lblChihoKojoGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKojoGakuNo.Location = New System.Drawing.Point(618, 1242)
        Me.lblChihoKojoGakuNo.Name = "lblChihoKojoGakuNo"
        Me.lblChihoKojoGakuNo.Size = New System.Drawing.Size(19, 64)
        Me.lblChihoKojoGakuNo.TabIndex = 1011
        Me.lblChihoKojoGakuNo.Text = "53"
        '
        'lblChihoKojoGaku2
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblChihoKojoGaku2.Appearance = Appearance67
        Me.lblChihoKojoGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKojoGaku2.JustifyFull = True
        Me.lblChihoKojoGaku2.JustifyPaddingLeft = 1
        Me.lblChihoKojoGaku2.JustifyPaddingRight = 1
        Me.lblChihoKojoGaku2.Location = New System.Drawing.Point(403, 1276)
        Me.lblChihoKojoGaku2.Name = "lblChihoKojoGaku2"
        Me.lblChihoKojoGaku2.Size = New System.Drawing.Size(183, 21)
        Me.lblChihoKojoGaku2.TabIndex = 1010
        Me.lblChihoKojoGaku2.Text = "((49)と(52)のうち少ない金額)"
        '
        'lblChihoKojoGaku1
        '
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblChihoKojoGaku1.Appearance = Appearance68
        Me.lblChihoKojoGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKojoGaku1.JustifyFull = True
        Me.lblChihoKojoGaku1.JustifyPaddingLeft = 1
        Me.lblChihoKojoGaku1.JustifyPaddingRight = 1
        Me.lblChihoKojoGaku1.Location = New System.Drawing.Point(367, 1251)
        Me.lblChihoKojoGaku1.Name = "lblChihoKojoGaku1"
        Me.lblChihoKojoGaku1.Size = New System.Drawing.Size(248, 26)
        Me.lblChihoKojoGaku1.TabIndex = 1009
        Me.lblChihoKojoGaku1.Text = "地方法第12条第1項により控除できる金額"
        '
        'lblChihoToshoShinkokuKojoGakuNo
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblChihoToshoShinkokuKojoGakuNo.Appearance = Appearance69
        Me.lblChihoToshoShinkokuKojoGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoToshoShinkokuKojoGakuNo.Location = New System.Drawing.Point(618, 1310)
        Me.lblChihoToshoShinkokuKojoGakuNo.Name = "lblChihoToshoShinkokuKojoGakuNo"
        Me.lblChihoToshoShinkokuKojoGakuNo.Size = New System.Drawing.Size(19, 64)
        Me.lblChihoToshoShinkokuKojoGakuNo.TabIndex = 1008
        Me.lblChihoToshoShinkokuKojoGakuNo.Text = "54"
        '
        'txtChihoToshoShinkokuKojoGaku
        '
        Me.txtChihoToshoShinkokuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoToshoShinkokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoToshoShinkokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChihoToshoShinkokuKojoGaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.RaisedThin
        Me.txtChihoToshoShinkokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoToshoShinkokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoToshoShinkokuKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoToshoShinkokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoToshoShinkokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoToshoShinkokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoToshoShinkokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoToshoShinkokuKojoGaku.Location = New System.Drawing.Point(666, 1332)
        Me.txtChihoToshoShinkokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoToshoShinkokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoToshoShinkokuKojoGaku.Name = "txtChihoToshoShinkokuKojoGaku"
        Me.txtChihoToshoShinkokuKojoGaku.ReadOnly = True
        Me.txtChihoToshoShinkokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoToshoShinkokuKojoGaku.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoToshoShinkokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoToshoShinkokuKojoGaku.TabIndex = 1007
        Me.txtChihoToshoShinkokuKojoGaku.TabStop = False
        Me.txtChihoToshoShinkokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChihoToshoShinkokuKojoGaku.Value = Nothing
        '
        'lblChihoToshoShinkokuKojoGaku
        '
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblChihoToshoShinkokuKojoGaku.Appearance = Appearance70
        Me.lblChihoToshoShinkokuKojoGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoToshoShinkokuKojoGaku.JustifyFull = True
        Me.lblChihoToshoShinkokuKojoGaku.JustifyPaddingLeft = 1
        Me.lblChihoToshoShinkokuKojoGaku.JustifyPaddingRight = 1
        Me.lblChihoToshoShinkokuKojoGaku.Location = New System.Drawing.Point(367, 1331)
        Me.lblChihoToshoShinkokuKojoGaku.Name = "lblChihoToshoShinkokuKojoGaku"
        Me.lblChihoToshoShinkokuKojoGaku.Size = New System.Drawing.Size(248, 26)
        Me.lblChihoToshoShinkokuKojoGaku.TabIndex = 1006
        Me.lblChihoToshoShinkokuKojoGaku.Text = "(53)又は当初申告税額控除額"
        '
        'lblChihouKoujyoKingaku1
        '
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblChihouKoujyoKingaku1.Appearance = Appearance71
        Me.lblChihouKoujyoKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihouKoujyoKingaku1.JustifyFull = True
        Me.lblChihouKoujyoKingaku1.JustifyPaddingLeft = 1
        Me.lblChihouKoujyoKingaku1.JustifyPaddingRight = 1
        Me.lblChihouKoujyoKingaku1.Location = New System.Drawing.Point(367, 1399)
        Me.lblChihouKoujyoKingaku1.Name = "lblChihouKoujyoKingaku1"
        Me.lblChihouKoujyoKingaku1.Size = New System.Drawing.Size(248, 26)
        Me.lblChihouKoujyoKingaku1.TabIndex = 1004
        Me.lblChihouKoujyoKingaku1.Text = "地方法第12条第8項により控除できる金額"
        '
        'lblChihouKoujyoKingakuNo
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblChihouKoujyoKingakuNo.Appearance = Appearance72
        Me.lblChihouKoujyoKingakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihouKoujyoKingakuNo.Location = New System.Drawing.Point(618, 1378)
        Me.lblChihouKoujyoKingakuNo.Name = "lblChihouKoujyoKingakuNo"
        Me.lblChihouKoujyoKingakuNo.Size = New System.Drawing.Size(19, 64)
        Me.lblChihouKoujyoKingakuNo.TabIndex = 1003
        Me.lblChihouKoujyoKingakuNo.Text = "55"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonBold
        Me.JalnorexLine26.Location = New System.Drawing.Point(23, 995)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine26.TabIndex = 1000
        Me.JalnorexLine26.TabStop = False
        '
        'txtKojoGendoCalcChoseiForeignHiKazeiShotoku
        '
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.RaisedThin
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Location = New System.Drawing.Point(235, 627)
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Name = "txtKojoGendoCalcChoseiForeignHiKazeiShotoku"
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.ReadOnly = True
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.TabIndex = 6
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku.Value = Nothing
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonBold
        Me.JalnorexLine70.Location = New System.Drawing.Point(404, 679)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine70.TabIndex = 995
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalBoldLeft
        Me.JalnorexLine69.Location = New System.Drawing.Point(686, 128)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(136, 45)
        Me.JalnorexLine69.TabIndex = 994
        Me.JalnorexLine69.TabStop = False
        '
        'txtKojoForeignHojinZeiForeign
        '
        Me.txtKojoForeignHojinZeiForeign.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoForeignHojinZeiForeign.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoForeignHojinZeiForeign.ControlEffect = GrapeCity.Win.Input.ControlEffect.RaisedThin
        Me.txtKojoForeignHojinZeiForeign.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoForeignHojinZeiForeign.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoForeignHojinZeiForeign.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoForeignHojinZeiForeign.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoForeignHojinZeiForeign.Location = New System.Drawing.Point(555, 139)
        Me.txtKojoForeignHojinZeiForeign.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoForeignHojinZeiForeign.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoForeignHojinZeiForeign.Name = "txtKojoForeignHojinZeiForeign"
        Me.txtKojoForeignHojinZeiForeign.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoForeignHojinZeiForeign.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoForeignHojinZeiForeign.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoForeignHojinZeiForeign.TabIndex = 9
        Me.txtKojoForeignHojinZeiForeign.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoForeignHojinZeiForeign.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoForeignHojinZeiForeign.Value = Nothing
        '
        'lblKojoGendoCalcChoseiForeignHiKazeiShotoku3
        '
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.Appearance = Appearance73
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.Location = New System.Drawing.Point(67, 644)
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.Name = "lblKojoGendoCalcChoseiForeignHiKazeiShotoku3"
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.Size = New System.Drawing.Size(120, 15)
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.TabIndex = 992
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku3.Text = "(マイナスの場合は０)"
        '
        'lblKojoGendoCalcChoseiForeignHiKazeiShotoku2
        '
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.Appearance = Appearance74
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.JustifyFull = True
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.Location = New System.Drawing.Point(45, 629)
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.Name = "lblKojoGendoCalcChoseiForeignHiKazeiShotoku2"
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.Size = New System.Drawing.Size(162, 17)
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.TabIndex = 991
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku2.Text = "((46の②)＋別表六(二)付表一｢26｣)"
        '
        'lblKojoGendoCalcChoseiForeignHiKazeiShotoku1
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Bottom"
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.Appearance = Appearance75
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.JustifyFull = True
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.Location = New System.Drawing.Point(43, 614)
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.Name = "lblKojoGendoCalcChoseiForeignHiKazeiShotoku1"
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.Size = New System.Drawing.Size(164, 16)
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.TabIndex = 990
        Me.lblKojoGendoCalcChoseiForeignHiKazeiShotoku1.Text = "非課税国外所得の金額"
        '
        'txtKojoGendoCalcChoseiForeignShotokuTotal
        '
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.RaisedThin
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Location = New System.Drawing.Point(235, 579)
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Name = "txtKojoGendoCalcChoseiForeignShotokuTotal"
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.ReadOnly = True
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.TabIndex = 989
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.TabStop = False
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoGendoCalcChoseiForeignShotokuTotal.Value = Nothing
        '
        'lblKojoGendoCalcChoseiForeignShotokuTotal2
        '
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.Appearance = Appearance76
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.Location = New System.Drawing.Point(67, 590)
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.Name = "lblKojoGendoCalcChoseiForeignShotokuTotal2"
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.Size = New System.Drawing.Size(120, 15)
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.TabIndex = 988
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal2.Text = "(マイナスの場合は０)"
        '
        'ItemNoLabel19
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.ItemNoLabel19.Appearance = Appearance77
        Me.ItemNoLabel19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNoLabel19.Location = New System.Drawing.Point(209, 998)
        Me.ItemNoLabel19.Name = "lblNo19"
        Me.ItemNoLabel19.Size = New System.Drawing.Size(18, 44)
        Me.ItemNoLabel19.TabIndex = 985
        Me.ItemNoLabel19.Text = "21"
        '
        'ItemNoLabel18
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.ItemNoLabel18.Appearance = Appearance78
        Me.ItemNoLabel18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNoLabel18.Location = New System.Drawing.Point(209, 950)
        Me.ItemNoLabel18.Name = "lblNo18"
        Me.ItemNoLabel18.Size = New System.Drawing.Size(18, 44)
        Me.ItemNoLabel18.TabIndex = 984
        Me.ItemNoLabel18.Text = "20"
        '
        'ItemNoLabel17
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.ItemNoLabel17.Appearance = Appearance79
        Me.ItemNoLabel17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNoLabel17.Location = New System.Drawing.Point(209, 904)
        Me.ItemNoLabel17.Name = "lblNo17"
        Me.ItemNoLabel17.Size = New System.Drawing.Size(18, 44)
        Me.ItemNoLabel17.TabIndex = 983
        Me.ItemNoLabel17.Text = "19"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonBold
        Me.JalnorexLine68.Location = New System.Drawing.Point(42, 613)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine68.TabIndex = 982
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonBold
        Me.JalnorexLine67.Location = New System.Drawing.Point(42, 757)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine67.TabIndex = 981
        Me.JalnorexLine67.TabStop = False
        '
        'txtKojoGendoCalcChoseiForeignGensenShotoku
        '
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.RaisedThin
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Location = New System.Drawing.Point(235, 529)
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Name = "txtKojoGendoCalcChoseiForeignGensenShotoku"
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.ReadOnly = True
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.TabIndex = 980
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.TabStop = False
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoGendoCalcChoseiForeignGensenShotoku.Value = Nothing
        '
        'lblKojoGendoCalcChoseiForeignGensenShotoku3
        '
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.Appearance = Appearance80
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.Location = New System.Drawing.Point(100, 549)
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.Name = "lblKojoGendoCalcChoseiForeignGensenShotoku3"
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.Size = New System.Drawing.Size(55, 14)
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.TabIndex = 979
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku3.Text = "(46の①)"
        '
        'lblKojoGendoCalcChoseiForeignGensenShotoku1
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Bottom"
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.Appearance = Appearance81
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.JustifyFull = True
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.Location = New System.Drawing.Point(43, 519)
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.Name = "lblKojoGendoCalcChoseiForeignGensenShotoku1"
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.Size = New System.Drawing.Size(164, 16)
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.TabIndex = 977
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku1.Text = "その他の国外源泉所得"
        '
        'txtKojoGendoCalcChoseiForeignJigyoshoShotoku
        '
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.RaisedThin
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.Location = New System.Drawing.Point(235, 483)
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.Name = "txtKojoGendoCalcChoseiForeignJigyoshoShotoku"
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.TabIndex = 5
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku.Value = Nothing
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonBold
        Me.JalnorexLine66.Location = New System.Drawing.Point(42, 517)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(323, 1)
    End Sub

End Class
