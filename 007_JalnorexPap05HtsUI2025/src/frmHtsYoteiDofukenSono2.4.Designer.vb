Partial Class frmHtsYoteiDofukenSono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtD3ShotokuWarigaku
        '
        Me.txtD3ShotokuWarigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuWarigaku.TabIndex = 24
        Me.txtD3ShotokuWarigaku.Value = Nothing
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_VERTICAL_LEFT
        Me.JalnorexLine86.Location = New System.Drawing.Point(680, 795)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1, 51)
        Me.JalnorexLine86.TabIndex = 0
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_HORIZONTAL
        Me.JalnorexLine131.Location = New System.Drawing.Point(508, 848)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine131.TabIndex = 0
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_HORIZONTAL
        Me.JalnorexLine51.Location = New System.Drawing.Point(508, 794)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine51.TabIndex = 0
        Me.JalnorexLine51.TabStop = False
        '
        'lblYoteiShinkokuZeigaku11
        '
        Me.lblYoteiShinkokuZeigaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku11.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku11.Location = New System.Drawing.Point(214, 757)
        Me.lblYoteiShinkokuZeigaku11.Name = "lblYoteiShinkokuZeigaku11"
        Me.lblYoteiShinkokuZeigaku11.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku11.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku11.TabStop = False
        Me.lblYoteiShinkokuZeigaku11.Text = "13"
        Me.lblYoteiShinkokuZeigaku11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYoteiShinkokuZeigaku10
        '
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku10.Appearance = Appearance90
        Me.lblYoteiShinkokuZeigaku10.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku10.Location = New System.Drawing.Point(204, 754)
        Me.lblYoteiShinkokuZeigaku10.Name = "lblYoteiShinkokuZeigaku10"
        Me.lblYoteiShinkokuZeigaku10.Size = New System.Drawing.Size(10, 22)
        Me.lblYoteiShinkokuZeigaku10.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku10.Text = "＋"
        '
        'lblTokubetsuzeigakuNo
        '
        Me.lblTokubetsuzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuzeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokubetsuzeigakuNo.IsEllipse = True
        Me.lblTokubetsuzeigakuNo.Location = New System.Drawing.Point(356, 725)
        Me.lblTokubetsuzeigakuNo.Name = "lblTokubetsuzeigakuNo"
        Me.lblTokubetsuzeigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblTokubetsuzeigakuNo.TabIndex = 0
        Me.lblTokubetsuzeigakuNo.TabStop = False
        Me.lblTokubetsuzeigakuNo.Text = "18"
        Me.lblTokubetsuzeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtZenJigyonendoChihozeiTokubetsu
        '
        Me.txtZenJigyonendoChihozeiTokubetsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenJigyonendoChihozeiTokubetsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyonendoChihozeiTokubetsu.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZenJigyonendoChihozeiTokubetsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenJigyonendoChihozeiTokubetsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenJigyonendoChihozeiTokubetsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZenJigyonendoChihozeiTokubetsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenJigyonendoChihozeiTokubetsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyonendoChihozeiTokubetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyonendoChihozeiTokubetsu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenJigyonendoChihozeiTokubetsu.Location = New System.Drawing.Point(388, 697)
        Me.txtZenJigyonendoChihozeiTokubetsu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyonendoChihozeiTokubetsu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyonendoChihozeiTokubetsu.Name = "txtZenJigyonendoChihozeiTokubetsu"
        Me.txtZenJigyonendoChihozeiTokubetsu.ReadOnly = True
        Me.txtZenJigyonendoChihozeiTokubetsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtZenJigyonendoChihozeiTokubetsu.Size = New System.Drawing.Size(108, 20)
        Me.txtZenJigyonendoChihozeiTokubetsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyonendoChihozeiTokubetsu.TabIndex = 0
        Me.txtZenJigyonendoChihozeiTokubetsu.TabStop = False
        Me.txtZenJigyonendoChihozeiTokubetsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenJigyonendoChihozeiTokubetsu.Value = Nothing
        '
        'lblZenJigyonendoChihozeiTokubetsuNo
        '
        Me.lblZenJigyonendoChihozeiTokubetsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoChihozeiTokubetsuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZenJigyonendoChihozeiTokubetsuNo.IsEllipse = True
        Me.lblZenJigyonendoChihozeiTokubetsuNo.Location = New System.Drawing.Point(356, 696)
        Me.lblZenJigyonendoChihozeiTokubetsuNo.Name = "lblZenJigyonendoChihozeiTokubetsuNo"
        Me.lblZenJigyonendoChihozeiTokubetsuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZenJigyonendoChihozeiTokubetsuNo.TabIndex = 0
        Me.lblZenJigyonendoChihozeiTokubetsuNo.TabStop = False
        Me.lblZenJigyonendoChihozeiTokubetsuNo.Text = "17"
        Me.lblZenJigyonendoChihozeiTokubetsuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTokubetsuzeigaku3
        '
        Me.lblTokubetsuzeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuzeigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokubetsuzeigaku3.IsEllipse = True
        Me.lblTokubetsuzeigaku3.Location = New System.Drawing.Point(144, 725)
        Me.lblTokubetsuzeigaku3.Name = "lblTokubetsuzeigaku3"
        Me.lblTokubetsuzeigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblTokubetsuzeigaku3.TabIndex = 0
        Me.lblTokubetsuzeigaku3.TabStop = False
        Me.lblTokubetsuzeigaku3.Text = "17"
        Me.lblTokubetsuzeigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZenJigyonendoChihozeiTokubetsu3
        '
        Me.lblZenJigyonendoChihozeiTokubetsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoChihozeiTokubetsu3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZenJigyonendoChihozeiTokubetsu3.IsEllipse = True
        Me.lblZenJigyonendoChihozeiTokubetsu3.Location = New System.Drawing.Point(280, 697)
        Me.lblZenJigyonendoChihozeiTokubetsu3.Name = "lblZenJigyonendoChihozeiTokubetsu3"
        Me.lblZenJigyonendoChihozeiTokubetsu3.Size = New System.Drawing.Size(20, 20)
        Me.lblZenJigyonendoChihozeiTokubetsu3.TabIndex = 0
        Me.lblZenJigyonendoChihozeiTokubetsu3.TabStop = False
        Me.lblZenJigyonendoChihozeiTokubetsu3.Text = "69"
        Me.lblZenJigyonendoChihozeiTokubetsu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZenJigyonendoChihozeiTokubetsu2
        '
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblZenJigyonendoChihozeiTokubetsu2.Appearance = Appearance12
        Me.lblZenJigyonendoChihozeiTokubetsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenJigyonendoChihozeiTokubetsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenJigyonendoChihozeiTokubetsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoChihozeiTokubetsu2.Location = New System.Drawing.Point(269, 696)
        Me.lblZenJigyonendoChihozeiTokubetsu2.Name = "lblZenJigyonendoChihozeiTokubetsu2"
        Me.lblZenJigyonendoChihozeiTokubetsu2.Size = New System.Drawing.Size(86, 22)
        Me.lblZenJigyonendoChihozeiTokubetsu2.TabIndex = 0
        Me.lblZenJigyonendoChihozeiTokubetsu2.Text = "(　　の金額 )"
        '
        'txtTokubetsuzeigakuZenTsukisu
        '
        Me.txtTokubetsuzeigakuZenTsukisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuzeigakuZenTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuzeigakuZenTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtTokubetsuzeigakuZenTsukisu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokubetsuzeigakuZenTsukisu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokubetsuzeigakuZenTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtTokubetsuzeigakuZenTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuzeigakuZenTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuzeigakuZenTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtTokubetsuzeigakuZenTsukisu.Location = New System.Drawing.Point(316, 724)
        Me.txtTokubetsuzeigakuZenTsukisu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTokubetsuzeigakuZenTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuzeigakuZenTsukisu.Name = "txtTokubetsuzeigakuZenTsukisu"
        Me.txtTokubetsuzeigakuZenTsukisu.ReadOnly = True
        Me.txtTokubetsuzeigakuZenTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtTokubetsuzeigakuZenTsukisu.Size = New System.Drawing.Size(24, 20)
        Me.txtTokubetsuzeigakuZenTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuzeigakuZenTsukisu.TabIndex = 0
        Me.txtTokubetsuzeigakuZenTsukisu.TabStop = False
        Me.txtTokubetsuzeigakuZenTsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokubetsuzeigakuZenTsukisu.Value = Nothing
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_VERTICAL_LEFT
        Me.JalnorexLine120.Location = New System.Drawing.Point(33, 692)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine120.TabIndex = 0
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine187
        '
        Me.JalnorexLine187.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_VERTICAL_LEFT
        Me.JalnorexLine187.Location = New System.Drawing.Point(352, 356)
        Me.JalnorexLine187.Name = "JalnorexLine187"
        Me.JalnorexLine187.Size = New System.Drawing.Size(1, 29)
        Me.JalnorexLine187.TabIndex = 0
        Me.JalnorexLine187.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_HORIZONTAL
        Me.JalnorexLine119.Location = New System.Drawing.Point(0, 748)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine119.TabIndex = 0
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_HORIZONTAL
        Me.JalnorexLine113.Location = New System.Drawing.Point(0, 781)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine113.TabIndex = 0
        Me.JalnorexLine113.TabStop = False
        '
        'lblTokubetsuzeigaku2
        '
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblTokubetsuzeigaku2.Appearance = Appearance83
        Me.lblTokubetsuzeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuzeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokubetsuzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuzeigaku2.Location = New System.Drawing.Point(133, 724)
        Me.lblTokubetsuzeigaku2.Name = "lblTokubetsuzeigaku2"
        Me.lblTokubetsuzeigaku2.Size = New System.Drawing.Size(222, 22)
        Me.lblTokubetsuzeigaku2.TabIndex = 0
        Me.lblTokubetsuzeigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblZenJigyonendoChihozeiTokubetsu1
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblZenJigyonendoChihozeiTokubetsu1.Appearance = Appearance34
        Me.lblZenJigyonendoChihozeiTokubetsu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenJigyonendoChihozeiTokubetsu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenJigyonendoChihozeiTokubetsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoChihozeiTokubetsu1.JustifyFull = True
        Me.lblZenJigyonendoChihozeiTokubetsu1.Location = New System.Drawing.Point(37, 696)
        Me.lblZenJigyonendoChihozeiTokubetsu1.Name = "lblZenJigyonendoChihozeiTokubetsu1"
        Me.lblZenJigyonendoChihozeiTokubetsu1.Size = New System.Drawing.Size(227, 22)
        Me.lblZenJigyonendoChihozeiTokubetsu1.TabIndex = 0
        Me.lblZenJigyonendoChihozeiTokubetsu1.Text = "前事業年度の特別法人事業税額"
        '
        'txtHeadZeiJimusho
        '
        Me.txtHeadZeiJimusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZeiJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZeiJimusho.HighlightText = True
        Me.txtHeadZeiJimusho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadZeiJimusho.Location = New System.Drawing.Point(16, 50)
        Me.txtHeadZeiJimusho.MaxLength = 30
        Me.txtHeadZeiJimusho.Name = "txtHeadZeiJimusho"
        Me.txtHeadZeiJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtHeadZeiJimusho.Size = New System.Drawing.Size(228, 20)
        Me.txtHeadZeiJimusho.TabIndex = 1
        Me.txtHeadZeiJimusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblD1ShunyuWarigaku1
        '
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblD1ShunyuWarigaku1.Appearance = Appearance63
        Me.lblD1ShunyuWarigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShunyuWarigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShunyuWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShunyuWarigaku1.JustifyFull = True
        Me.lblD1ShunyuWarigaku1.Location = New System.Drawing.Point(8, 528)
        Me.lblD1ShunyuWarigaku1.Name = "lblD1ShunyuWarigaku1"
        Me.lblD1ShunyuWarigaku1.Size = New System.Drawing.Size(128, 22)
        Me.lblD1ShunyuWarigaku1.TabIndex = 0
        Me.lblD1ShunyuWarigaku1.Text = "収入割額"
        '
        'lblD1ShihonWarigaku1
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblD1ShihonWarigaku1.Appearance = Appearance60
        Me.lblD1ShihonWarigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShihonWarigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShihonWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShihonWarigaku1.JustifyFull = True
        Me.lblD1ShihonWarigaku1.Location = New System.Drawing.Point(8, 472)
        Me.lblD1ShihonWarigaku1.Name = "lblD1ShihonWarigaku1"
        Me.lblD1ShihonWarigaku1.Size = New System.Drawing.Size(128, 22)
        Me.lblD1ShihonWarigaku1.TabIndex = 0
        Me.lblD1ShihonWarigaku1.Text = "資本割額"
        '
        'lblD1FukakachiWarigaku1
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblD1FukakachiWarigaku1.Appearance = Appearance61
        Me.lblD1FukakachiWarigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1FukakachiWarigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1FukakachiWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1FukakachiWarigaku1.JustifyFull = True
        Me.lblD1FukakachiWarigaku1.Location = New System.Drawing.Point(8, 444)
        Me.lblD1FukakachiWarigaku1.Name = "lblD1FukakachiWarigaku1"
        Me.lblD1FukakachiWarigaku1.Size = New System.Drawing.Size(128, 22)
        Me.lblD1FukakachiWarigaku1.TabIndex = 0
        Me.lblD1FukakachiWarigaku1.Text = "付加価値割額"
        '
        'lblD1ShotokuWarigaku1
        '
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblD1ShotokuWarigaku1.Appearance = Appearance62
        Me.lblD1ShotokuWarigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShotokuWarigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShotokuWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuWarigaku1.JustifyFull = True
        Me.lblD1ShotokuWarigaku1.Location = New System.Drawing.Point(8, 415)
        Me.lblD1ShotokuWarigaku1.Name = "lblD1ShotokuWarigaku1"
        Me.lblD1ShotokuWarigaku1.Size = New System.Drawing.Size(128, 22)
        Me.lblD1ShotokuWarigaku1.TabIndex = 0
        Me.lblD1ShotokuWarigaku1.Text = "所得割額"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_VERTICAL_LEFT
        Me.JalnorexLine9.Location = New System.Drawing.Point(663, 1)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 44)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'lblHeadJimusho
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblHeadJimusho.Appearance = Appearance54
        Me.lblHeadJimusho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadJimusho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadJimusho.Location = New System.Drawing.Point(621, 6)
        Me.lblHeadJimusho.Name = "lblHeadJimusho"
        Me.lblHeadJimusho.Size = New System.Drawing.Size(40, 13)
        Me.lblHeadJimusho.TabIndex = 0
        Me.lblHeadJimusho.Text = "事務所"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_VERTICAL_LEFT
        Me.JalnorexLine8.Location = New System.Drawing.Point(619, 1)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 44)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_HORIZONTAL
        Me.JalnorexLine26.Location = New System.Drawing.Point(395, 12)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(141, 1)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_VERTICAL_LEFT
        Me.JalnorexLine29.Location = New System.Drawing.Point(470, 12)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LINE_VERTICAL_LEFT
        Me.JalnorexLine15.Location = New System.Drawing.Point(732, 45)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 51)
        Me.JalnorexLine15.TabIndex = 0
        Me.JalnorexLine15.TabStop = False
        '
        'txtShinkokuToDate
        '
        Me.txtShinkokuToDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuToDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuToDate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuToDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2015, 7, 9, 0, 0, 0, 0))
        Me.txtShinkokuToDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtShinkokuToDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2015, 7, 9, 0, 0, 0, 0))
        Me.txtShinkokuToDate.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtShinkokuToDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtShinkokuToDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuToDate.Format = New GrapeCity.Win.Input.DateFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuToDate.Location = New System.Drawing.Point(697, 771)
        Me.txtShinkokuToDate.Name = "txtShinkokuToDate"
        Me.txtShinkokuToDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtShinkokuToDate.ReadOnly = True
        Me.txtShinkokuToDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtShinkokuToDate.Size = New System.Drawing.Size(112, 20)
        Me.txtShinkokuToDate.TabIndex = 0
        Me.txtShinkokuToDate.TabStop = False
        Me.txtShinkokuToDate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShinkokuToDate.Value = Nothing
        '
        'txtShinkokuFromDate
        '
        Me.txtShinkokuFromDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuFromDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuFromDate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuFromDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2015, 7, 9, 0, 0, 0, 0))
        Me.txtShinkokuFromDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtShinkokuFromDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2015, 7, 9, 0, 0, 0, 0))
        Me.txtShinkokuFromDate.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtShinkokuFromDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtShinkokuFromDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuFromDate.Format = New GrapeCity.Win.Input.DateFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuFromDate.Location = New System.Drawing.Point(697, 750)
        Me.txtShinkokuFromDate.Name = "txtShinkokuFromDate"
        Me.txtShinkokuFromDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtShinkokuFromDate.ReadOnly = True
        Me.txtShinkokuFromDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtShinkokuFromDate.Size = New System.Drawing.Size(112, 20)
        Me.txtShinkokuFromDate.TabIndex = 0
        Me.txtShinkokuFromDate.TabStop = False
        Me.txtShinkokuFromDate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShinkokuFromDate.Value = Nothing
        '
        'txtTominzeiKintowariCalc
        '
        Me.txtTominzeiKintowariCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTominzeiKintowariCalc.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiKintowariCalc.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtTominzeiKintowariCalc.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTominzeiKintowariCalc.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiKintowariCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTominzeiKintowariCalc.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTominzeiKintowariCalc.Location = New System.Drawing.Point(536, 644)
        Me.txtTominzeiKintowariCalc.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTominzeiKintowariCalc.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTominzeiKintowariCalc.Name = "txtTominzeiKintowariCalc"
        Me.txtTominzeiKintowariCalc.ReadOnly = True
        Me.txtTominzeiKintowariCalc.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtTominzeiKintowariCalc.Size = New System.Drawing.Size(108, 20)
        Me.txtTominzeiKintowariCalc.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiKintowariCalc.TabIndex = 33
        Me.txtTominzeiKintowariCalc.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTominzeiKintowariCalc.Value = Nothing
        '
        'txtZenTsukisu
        '
        Me.txtZenTsukisu.BackColor = System.Drawing.Color.White
        Me.txtZenTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZenTsukisu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenTsukisu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZenTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtZenTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZenTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtZenTsukisu.Location = New System.Drawing.Point(460, 333)
        Me.txtZenTsukisu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtZenTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenTsukisu.Name = "txtZenTsukisu"
        Me.txtZenTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtZenTsukisu.Size = New System.Drawing.Size(24, 20)
        Me.txtZenTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZenTsukisu.TabIndex = 20
        Me.txtZenTsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenTsukisu.Value = Nothing
        '
        'txtD1ShotokuWarigakuZenTsukisu
        '
        Me.txtD1ShotokuWarigakuZenTsukisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuWarigakuZenTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuWarigakuZenTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtD1ShotokuWarigakuZenTsukisu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuWarigakuZenTsukisu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ShotokuWarigakuZenTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtD1ShotokuWarigakuZenTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuWarigakuZenTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuWarigakuZenTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtD1ShotokuWarigakuZenTsukisu.Location = New System.Drawing.Point(316, 416)
        Me.txtD1ShotokuWarigakuZenTsukisu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtD1ShotokuWarigakuZenTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuWarigakuZenTsukisu.Name = "txtD1ShotokuWarigakuZenTsukisu"
        Me.txtD1ShotokuWarigakuZenTsukisu.ReadOnly = True
    End Sub

End Class
