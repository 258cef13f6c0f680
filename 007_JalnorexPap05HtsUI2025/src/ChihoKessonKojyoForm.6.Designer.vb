Partial Class frmHtsC06x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShotokuKojoGendoGaku
        '
        Me.txtShotokuKojoGendoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKojoGendoGaku.Name = "txtShotokuKojoGendoGaku"
        Me.txtShotokuKojoGendoGaku.ReadOnly = True
        Me.txtShotokuKojoGendoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddWithCarriesText, GrapeCity.Win.Input.KeyActions.SubtractWithBorrowsText, GrapeCity.Win.Input.KeyActions.MultiplyText, GrapeCity.Win.Input.KeyActions.DivideText, GrapeCity.Win.Input.KeyActions.Submit, GrapeCity.Win.Input.KeyActions.StepBackwardSubmit})
        Me.txtShotokuKojoGendoGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtShotokuKojoGendoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojoGendoGaku.TabIndex = 2
        Me.txtShotokuKojoGendoGaku.TabStop = False
        Me.txtShotokuKojoGendoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuKojoGendoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuKojoGendoGaku.Value = Nothing
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(647, 0)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine60.TabIndex = 1921
        Me.JalnorexLine60.TabStop = False
        '
        'lblShotokuKojoGendoGakuNo
        '
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblShotokuKojoGendoGakuNo.Appearance = Appearance107
        Me.lblShotokuKojoGendoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKojoGendoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGendoGakuNo.JustifyFull = True
        Me.lblShotokuKojoGendoGakuNo.JustifyPaddingLeft = 7
        Me.lblShotokuKojoGendoGakuNo.Location = New System.Drawing.Point(615, 2)
        Me.lblShotokuKojoGendoGakuNo.Name = "lblShotokuKojoGendoGakuNo"
        Me.lblShotokuKojoGendoGakuNo.Size = New System.Drawing.Size(32, 53)
        Me.lblShotokuKojoGendoGakuNo.TabIndex = 1936
        Me.lblShotokuKojoGendoGakuNo.Text = "②"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(614, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine59.TabIndex = 1922
        Me.JalnorexLine59.TabStop = False
        '
        'lblShotokuKojoGendoGaku3
        '
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblShotokuKojoGendoGaku3.Appearance = Appearance108
        Me.lblShotokuKojoGendoGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKojoGendoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGendoGaku3.JustifyFull = True
        Me.lblShotokuKojoGendoGaku3.Location = New System.Drawing.Point(517, 44)
        Me.lblShotokuKojoGendoGaku3.Name = "lblShotokuKojoGendoGaku3"
        Me.lblShotokuKojoGendoGaku3.Size = New System.Drawing.Size(24, 11)
        Me.lblShotokuKojoGendoGaku3.TabIndex = 1933
        Me.lblShotokuKojoGendoGaku3.Text = "100"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(484, 41)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(91, 1)
        Me.JalnorexLine63.TabIndex = 1934
        Me.JalnorexLine63.TabStop = False
        '
        'lblShotokuKojoGendoGaku2
        '
        Appearance109.TextHAlignAsString = "Right"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblShotokuKojoGendoGaku2.Appearance = Appearance109
        Me.lblShotokuKojoGendoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKojoGendoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKojoGendoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGendoGaku2.Location = New System.Drawing.Point(420, 28)
        Me.lblShotokuKojoGendoGaku2.Name = "lblShotokuKojoGendoGaku2"
        Me.lblShotokuKojoGendoGaku2.Size = New System.Drawing.Size(61, 24)
        Me.lblShotokuKojoGendoGaku2.TabIndex = 1931
        Me.lblShotokuKojoGendoGaku2.Text = "①×"
        Me.lblShotokuKojoGendoGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblShotokuKojoGendoGaku1
        '
        Appearance110.TextVAlignAsString = "Bottom"
        Me.lblShotokuKojoGendoGaku1.Appearance = Appearance110
        Me.lblShotokuKojoGendoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKojoGendoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGendoGaku1.JustifyFull = True
        Me.lblShotokuKojoGendoGaku1.JustifyPaddingLeft = 10
        Me.lblShotokuKojoGendoGaku1.JustifyPaddingRight = 10
        Me.lblShotokuKojoGendoGaku1.Location = New System.Drawing.Point(420, 2)
        Me.lblShotokuKojoGendoGaku1.Name = "lblShotokuKojoGendoGaku1"
        Me.lblShotokuKojoGendoGaku1.Size = New System.Drawing.Size(194, 17)
        Me.lblShotokuKojoGendoGaku1.TabIndex = 1930
        Me.lblShotokuKojoGendoGaku1.Text = "損金算入限度額"
        Me.lblShotokuKojoGendoGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYen4
        '
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance111
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(403, 2)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(14, 16)
        Me.lblYen4.TabIndex = 1929
        Me.lblYen4.Text = "円"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(419, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine58.TabIndex = 1923
        Me.JalnorexLine58.TabStop = False
        '
        'txtKojoMaeShotokuKingaku
        '
        Me.txtKojoMaeShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoMaeShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMaeShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueUnassigned
        Me.txtKojoMaeShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoMaeShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMaeShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoMaeShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoMaeShotokuKingaku.Location = New System.Drawing.Point(266, 19)
        Me.txtKojoMaeShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMaeShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMaeShotokuKingaku.Name = "txtKojoMaeShotokuKingaku"
        Me.txtKojoMaeShotokuKingaku.ReadOnly = True
        Me.txtKojoMaeShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddWithCarriesText, GrapeCity.Win.Input.KeyActions.SubtractWithBorrowsText, GrapeCity.Win.Input.KeyActions.MultiplyText, GrapeCity.Win.Input.KeyActions.DivideText, GrapeCity.Win.Input.KeyActions.Submit, GrapeCity.Win.Input.KeyActions.StepBackwardSubmit})
        Me.txtKojoMaeShotokuKingaku.Size = New System.Drawing.Size(132, 20)
        Me.txtKojoMaeShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMaeShotokuKingaku.TabIndex = 0
        Me.txtKojoMaeShotokuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoMaeShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoMaeShotokuKingaku.Value = Nothing
        '
        'lblKojoMaeShotokuKingaku4
        '
        Appearance112.TextVAlignAsString = "Top"
        Me.lblKojoMaeShotokuKingaku4.Appearance = Appearance112
        Me.lblKojoMaeShotokuKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMaeShotokuKingaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMaeShotokuKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingaku4.Location = New System.Drawing.Point(12, 37)
        Me.lblKojoMaeShotokuKingaku4.Name = "lblKojoMaeShotokuKingaku4"
        Me.lblKojoMaeShotokuKingaku4.Size = New System.Drawing.Size(51, 18)
        Me.lblKojoMaeShotokuKingaku4.TabIndex = 1926
        Me.lblKojoMaeShotokuKingaku4.Text = "は  )"
        Me.lblKojoMaeShotokuKingaku4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKojoMaeShotokuKingaku2
        '
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblKojoMaeShotokuKingaku2.Appearance = Appearance113
        Me.lblKojoMaeShotokuKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMaeShotokuKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMaeShotokuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingaku2.JustifyPaddingLeft = 10
        Me.lblKojoMaeShotokuKingaku2.JustifyPaddingRight = 10
        Me.lblKojoMaeShotokuKingaku2.Location = New System.Drawing.Point(12, 21)
        Me.lblKojoMaeShotokuKingaku2.Name = "lblKojoMaeShotokuKingaku2"
        Me.lblKojoMaeShotokuKingaku2.Size = New System.Drawing.Size(188, 17)
        Me.lblKojoMaeShotokuKingaku2.TabIndex = 1925
        Me.lblKojoMaeShotokuKingaku2.Text = "第6号様式  －(別表10⑨又"
        Me.lblKojoMaeShotokuKingaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKojoMaeShotokuKingaku1
        '
        Appearance114.TextVAlignAsString = "Bottom"
        Me.lblKojoMaeShotokuKingaku1.Appearance = Appearance114
        Me.lblKojoMaeShotokuKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMaeShotokuKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMaeShotokuKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingaku1.JustifyFull = True
        Me.lblKojoMaeShotokuKingaku1.JustifyPaddingLeft = 20
        Me.lblKojoMaeShotokuKingaku1.JustifyPaddingRight = 20
        Me.lblKojoMaeShotokuKingaku1.Location = New System.Drawing.Point(2, 2)
        Me.lblKojoMaeShotokuKingaku1.Name = "lblKojoMaeShotokuKingaku1"
        Me.lblKojoMaeShotokuKingaku1.Size = New System.Drawing.Size(209, 18)
        Me.lblKojoMaeShotokuKingaku1.TabIndex = 1924
        Me.lblKojoMaeShotokuKingaku1.Text = "控除前所得金額"
        Me.lblKojoMaeShotokuKingaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(211, 0)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine62.TabIndex = 1919
        Me.JalnorexLine62.TabStop = False
        '
        'lblKojoMaeShotokuKingakuNo
        '
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblKojoMaeShotokuKingakuNo.Appearance = Appearance115
        Me.lblKojoMaeShotokuKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMaeShotokuKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingakuNo.JustifyFull = True
        Me.lblKojoMaeShotokuKingakuNo.JustifyPaddingLeft = 7
        Me.lblKojoMaeShotokuKingakuNo.Location = New System.Drawing.Point(212, 2)
        Me.lblKojoMaeShotokuKingakuNo.Name = "lblKojoMaeShotokuKingakuNo"
        Me.lblKojoMaeShotokuKingakuNo.Size = New System.Drawing.Size(32, 53)
        Me.lblKojoMaeShotokuKingakuNo.TabIndex = 1927
        Me.lblKojoMaeShotokuKingakuNo.Text = "①"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.Location = New System.Drawing.Point(244, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine61.TabIndex = 1920
        Me.JalnorexLine61.TabStop = False
        '
        'lblYokuKurikoshi2
        '
        Appearance116.TextVAlignAsString = "Top"
        Me.lblYokuKurikoshi2.Appearance = Appearance116
        Me.lblYokuKurikoshi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokuKurikoshi2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuKurikoshi2.JustifyFull = True
        Me.lblYokuKurikoshi2.JustifyPaddingLeft = 10
        Me.lblYokuKurikoshi2.JustifyPaddingRight = 10
        Me.lblYokuKurikoshi2.Location = New System.Drawing.Point(648, 83)
        Me.lblYokuKurikoshi2.Name = "lblYokuKurikoshi2"
        Me.lblYokuKurikoshi2.Size = New System.Drawing.Size(173, 26)
        Me.lblYokuKurikoshi2.TabIndex = 1950
        Me.lblYokuKurikoshi2.Text = "((③－④)又は別表11⑰)"
        Me.lblYokuKurikoshi2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokuKurikoshi1
        '
        Appearance117.TextVAlignAsString = "Bottom"
        Me.lblYokuKurikoshi1.Appearance = Appearance117
        Me.lblYokuKurikoshi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokuKurikoshi1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuKurikoshi1.JustifyFull = True
        Me.lblYokuKurikoshi1.JustifyPaddingLeft = 10
        Me.lblYokuKurikoshi1.JustifyPaddingRight = 10
        Me.lblYokuKurikoshi1.Location = New System.Drawing.Point(648, 56)
        Me.lblYokuKurikoshi1.Name = "lblYokuKurikoshi1"
        Me.lblYokuKurikoshi1.Size = New System.Drawing.Size(173, 26)
        Me.lblYokuKurikoshi1.TabIndex = 1949
        Me.lblYokuKurikoshi1.Text = "翌期繰越額⑤"
        Me.lblYokuKurikoshi1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(647, 55)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 775)
        Me.JalnorexLine5.TabIndex = 1910
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(471, 55)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 775)
        Me.JalnorexLine9.TabIndex = 1909
        Me.JalnorexLine9.TabStop = False
        '
        'lblTokiKojoGaku3
        '
        Appearance118.TextVAlignAsString = "Top"
        Me.lblTokiKojoGaku3.Appearance = Appearance118
        Me.lblTokiKojoGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKojoGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku3.JustifyFull = True
        Me.lblTokiKojoGaku3.JustifyPaddingLeft = 2
        Me.lblTokiKojoGaku3.Location = New System.Drawing.Point(471, 95)
        Me.lblTokiKojoGaku3.Name = "lblTokiKojoGaku3"
        Me.lblTokiKojoGaku3.Size = New System.Drawing.Size(177, 14)
        Me.lblTokiKojoGaku3.TabIndex = 1948
        Me.lblTokiKojoGaku3.Text = "度前の④の合計額）のうち少ない金額)"
        Me.lblTokiKojoGaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKojoGaku2
        '
        Appearance119.TextVAlignAsString = "Bottom"
        Me.lblTokiKojoGaku2.Appearance = Appearance119
        Me.lblTokiKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKojoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku2.JustifyFull = True
        Me.lblTokiKojoGaku2.Location = New System.Drawing.Point(471, 81)
        Me.lblTokiKojoGaku2.Name = "lblTokiKojoGaku2"
        Me.lblTokiKojoGaku2.Size = New System.Drawing.Size(177, 14)
        Me.lblTokiKojoGaku2.TabIndex = 1947
        Me.lblTokiKojoGaku2.Text = "（当該事業年度の③と(②－当該事業年"
        Me.lblTokiKojoGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKojoGaku1
        '
        Appearance120.TextVAlignAsString = "Bottom"
        Me.lblTokiKojoGaku1.Appearance = Appearance120
        Me.lblTokiKojoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKojoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku1.JustifyFull = True
        Me.lblTokiKojoGaku1.JustifyPaddingLeft = 10
        Me.lblTokiKojoGaku1.JustifyPaddingRight = 10
        Me.lblTokiKojoGaku1.Location = New System.Drawing.Point(472, 56)
        Me.lblTokiKojoGaku1.Name = "lblTokiKojoGaku1"
        Me.lblTokiKojoGaku1.Size = New System.Drawing.Size(175, 24)
        Me.lblTokiKojoGaku1.TabIndex = 1945
        Me.lblTokiKojoGaku1.Text = "当期控除額④"
        Me.lblTokiKojoGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKessonKingaku2
        '
        Appearance121.TextVAlignAsString = "Top"
        Me.lblKessonKingaku2.Appearance = Appearance121
        Me.lblKessonKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKingaku2.JustifyFull = True
        Me.lblKessonKingaku2.JustifyPaddingLeft = 3
        Me.lblKessonKingaku2.JustifyPaddingRight = 3
        Me.lblKessonKingaku2.Location = New System.Drawing.Point(296, 83)
        Me.lblKessonKingaku2.Name = "lblKessonKingaku2"
        Me.lblKessonKingaku2.Size = New System.Drawing.Size(175, 26)
        Me.lblKessonKingaku2.TabIndex = 1944
        Me.lblKessonKingaku2.Text = "控除未済災害損失欠損金額③"
        Me.lblKessonKingaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKessonKingaku
        '
        Appearance122.TextVAlignAsString = "Bottom"
        Me.lblKessonKingaku.Appearance = Appearance122
        Me.lblKessonKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessonKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKingaku.JustifyFull = True
        Me.lblKessonKingaku.JustifyPaddingLeft = 3
        Me.lblKessonKingaku.JustifyPaddingRight = 3
        Me.lblKessonKingaku.Location = New System.Drawing.Point(296, 56)
        Me.lblKessonKingaku.Name = "lblKessonKingaku"
        Me.lblKessonKingaku.Size = New System.Drawing.Size(175, 26)
        Me.lblKessonKingaku.TabIndex = 1942
        Me.lblKessonKingaku.Text = "控除未済欠損金額等又は"
        Me.lblKessonKingaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKbn
        '
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance123
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 30
        Me.lblKbn.JustifyPaddingRight = 30
        Me.lblKbn.Location = New System.Drawing.Point(149, 56)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(146, 53)
        Me.lblKbn.TabIndex = 1941
        Me.lblKbn.Text = "区分"
        Me.lblKbn.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblJigyoNendo
        '
        Appearance124.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo.Appearance = Appearance124
        Me.lblJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo.JustifyFull = True
        Me.lblJigyoNendo.Location = New System.Drawing.Point(2, 56)
        Me.lblJigyoNendo.Name = "lblJigyoNendo"
        Me.lblJigyoNendo.Size = New System.Drawing.Size(146, 53)
        Me.lblJigyoNendo.TabIndex = 1938
        Me.lblJigyoNendo.Text = "　事業年度　"
        Me.lblJigyoNendo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(0, 55)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine57.TabIndex = 1918
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.LineWidth = 2
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 109)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine55.TabIndex = 1916
        Me.JalnorexLine55.TabStop = False
        '
        'lblTotal
        '
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Middle"
        Me.lblTotal.Appearance = Appearance125
        Me.lblTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(2, 591)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(293, 47)
        Me.lblTotal.TabIndex = 1900
        Me.lblTotal.Text = "計"
        Me.lblTotal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagonalUpperLeft
        Me.JalnorexLine39.Location = New System.Drawing.Point(646, 639)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(175, 47)
        Me.JalnorexLine39.TabIndex = 1898
        Me.JalnorexLine39.TabStop = False
        '
        'txtKubunToki
        '
        Me.txtKubunToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKubunToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKubunToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtKubunToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKubunToki.Location = New System.Drawing.Point(93, 652)
        Me.txtKubunToki.MaxLength = 16
        Me.txtKubunToki.Name = "txtKubunToki"
        Me.txtKubunToki.ReadOnly = True
        Me.txtKubunToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Submit, GrapeCity.Win.Input.KeyActions.StepBackwardSubmit})
        Me.txtKubunToki.Size = New System.Drawing.Size(136, 20)
        Me.txtKubunToki.TabIndex = 0
        Me.txtKubunToki.TabStop = False
        Me.txtKubunToki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKubunToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHokenKingaku
        '
        Me.txtHokenKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHokenKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHokenKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueUnassigned
        Me.txtHokenKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHokenKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHokenKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHokenKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHokenKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHokenKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHokenKingaku.Location = New System.Drawing.Point(241, 1024)
        Me.txtHokenKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHokenKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHokenKingaku.Name = "txtHokenKingaku"
        Me.txtHokenKingaku.ReadOnly = True
        Me.txtHokenKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddWithCarriesText, GrapeCity.Win.Input.KeyActions.SubtractWithBorrowsText, GrapeCity.Win.Input.KeyActions.MultiplyText, GrapeCity.Win.Input.KeyActions.DivideText, GrapeCity.Win.Input.KeyActions.Submit, GrapeCity.Win.Input.KeyActions.StepBackwardSubmit})
        Me.txtHokenKingaku.Size = New System.Drawing.Size(132, 20)
        Me.txtHokenKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenKingaku.TabIndex = 76
        Me.txtHokenKingaku.TabStop = False
        Me.txtHokenKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHokenKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHokenKingaku.Value = Nothing
        '
        'txtKurikoshiKojoSonshitsuGaku
        '
        Me.txtKurikoshiKojoSonshitsuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurikoshiKojoSonshitsuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurikoshiKojoSonshitsuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueUnassigned
        Me.txtKurikoshiKojoSonshitsuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKurikoshiKojoSonshitsuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurikoshiKojoSonshitsuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKurikoshiKojoSonshitsuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKurikoshiKojoSonshitsuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiKojoSonshitsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurikoshiKojoSonshitsuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKurikoshiKojoSonshitsuGaku.Location = New System.Drawing.Point(652, 976)
        Me.txtKurikoshiKojoSonshitsuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurikoshiKojoSonshitsuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurikoshiKojoSonshitsuGaku.Name = "txtKurikoshiKojoSonshitsuGaku"
        Me.txtKurikoshiKojoSonshitsuGaku.ReadOnly = True
        Me.txtKurikoshiKojoSonshitsuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddWithCarriesText, GrapeCity.Win.Input.KeyActions.SubtractWithBorrowsText, GrapeCity.Win.Input.KeyActions.MultiplyText, GrapeCity.Win.Input.KeyActions.DivideText, GrapeCity.Win.Input.KeyActions.Submit, GrapeCity.Win.Input.KeyActions.StepBackwardSubmit})
        Me.txtKurikoshiKojoSonshitsuGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtKurikoshiKojoSonshitsuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiKojoSonshitsuGaku.TabIndex = 0
        Me.txtKurikoshiKojoSonshitsuGaku.TabStop = False
        Me.txtKurikoshiKojoSonshitsuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurikoshiKojoSonshitsuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurikoshiKojoSonshitsuGaku.Value = Nothing
        '
        'txtSaigaiSonshitsuGaku
        '
        Me.txtSaigaiSonshitsuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiSonshitsuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaigaiSonshitsuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueUnassigned
        Me.txtSaigaiSonshitsuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaigaiSonshitsuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiSonshitsuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSaigaiSonshitsuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiSonshitsuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiSonshitsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
