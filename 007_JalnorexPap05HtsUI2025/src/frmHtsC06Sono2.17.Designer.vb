Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoTokuteiKifuKojoGaku
        '
        Me.txtJigyoTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(140, 1078)
        Me.txtJigyoTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTokuteiKifuKojoGaku.Name = "txtJigyoTokuteiKifuKojoGaku"
        Me.txtJigyoTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTokuteiKifuKojoGaku.TabIndex = 46
        Me.txtJigyoTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoTokuteiKifuKojoGaku.Value = Nothing
        '
        'txtJigyoZeiTotal
        '
        Me.txtJigyoZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyoZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJigyoZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJigyoZeiTotal.Location = New System.Drawing.Point(392, 1046)
        Me.txtJigyoZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoZeiTotal.Name = "txtJigyoZeiTotal"
        Me.txtJigyoZeiTotal.ReadOnly = True
        Me.txtJigyoZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoZeiTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiTotal.TabIndex = 2721
        Me.txtJigyoZeiTotal.TabStop = False
        Me.txtJigyoZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoZeiTotal.Value = Nothing
        '
        'DeductibleBusinessTaxAmountLabel1
        '
        Appearance85.TextVAlignAsString = "Middle"
        Me.DeductibleBusinessTaxAmountLabel1.Appearance = Appearance85
        Me.DeductibleBusinessTaxAmountLabel1.BackColorInternal = System.Drawing.Color.Transparent
        Me.DeductibleBusinessTaxAmountLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.DeductibleBusinessTaxAmountLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DeductibleBusinessTaxAmountLabel1.Location = New System.Drawing.Point(8, 1107)
        Me.DeductibleBusinessTaxAmountLabel1.Name = "lblSashihikiJigyoZeiGaku1"
        Me.DeductibleBusinessTaxAmountLabel1.Size = New System.Drawing.Size(81, 12)
        Me.DeductibleBusinessTaxAmountLabel1.TabIndex = 2722
        Me.DeductibleBusinessTaxAmountLabel1.Text = "差引事業税額"
        '
        'DeductibleBusinessTaxAmountLabel2
        '
        Me.DeductibleBusinessTaxAmountLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.DeductibleBusinessTaxAmountLabel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DeductibleBusinessTaxAmountLabel2.IsEllipse = True
        Me.DeductibleBusinessTaxAmountLabel2.Location = New System.Drawing.Point(13, 1121)
        Me.DeductibleBusinessTaxAmountLabel2.Name = "lblSashihikiJigyoZeiGaku2"
        Me.DeductibleBusinessTaxAmountLabel2.Size = New System.Drawing.Size(12, 12)
        Me.DeductibleBusinessTaxAmountLabel2.TabIndex = 2723
        Me.DeductibleBusinessTaxAmountLabel2.TabStop = False
        Me.DeductibleBusinessTaxAmountLabel2.Text = "48"
        Me.DeductibleBusinessTaxAmountLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeductibleBusinessTaxAmountLabel4
        '
        Me.DeductibleBusinessTaxAmountLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.DeductibleBusinessTaxAmountLabel4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DeductibleBusinessTaxAmountLabel4.IsEllipse = True
        Me.DeductibleBusinessTaxAmountLabel4.Location = New System.Drawing.Point(39, 1121)
        Me.DeductibleBusinessTaxAmountLabel4.Name = "lblSashihikiJigyoZeiGaku4"
        Me.DeductibleBusinessTaxAmountLabel4.Size = New System.Drawing.Size(12, 12)
        Me.DeductibleBusinessTaxAmountLabel4.TabIndex = 2724
        Me.DeductibleBusinessTaxAmountLabel4.TabStop = False
        Me.DeductibleBusinessTaxAmountLabel4.Text = "49"
        Me.DeductibleBusinessTaxAmountLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeductibleBusinessTaxAmountLabel6
        '
        Me.DeductibleBusinessTaxAmountLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.DeductibleBusinessTaxAmountLabel6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DeductibleBusinessTaxAmountLabel6.IsEllipse = True
        Me.DeductibleBusinessTaxAmountLabel6.Location = New System.Drawing.Point(65, 1121)
        Me.DeductibleBusinessTaxAmountLabel6.Name = "lblSashihikiJigyoZeiGaku6"
        Me.DeductibleBusinessTaxAmountLabel6.Size = New System.Drawing.Size(12, 12)
        Me.DeductibleBusinessTaxAmountLabel6.TabIndex = 2725
        Me.DeductibleBusinessTaxAmountLabel6.TabStop = False
        Me.DeductibleBusinessTaxAmountLabel6.Text = "50"
        Me.DeductibleBusinessTaxAmountLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeductibleBusinessTaxAmountLabel5
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.DeductibleBusinessTaxAmountLabel5.Appearance = Appearance86
        Me.DeductibleBusinessTaxAmountLabel5.BackColorInternal = System.Drawing.Color.Transparent
        Me.DeductibleBusinessTaxAmountLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.DeductibleBusinessTaxAmountLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.DeductibleBusinessTaxAmountLabel5.Location = New System.Drawing.Point(51, 1123)
        Me.DeductibleBusinessTaxAmountLabel5.Name = "lblSashihikiJigyoZeiGaku5"
        Me.DeductibleBusinessTaxAmountLabel5.Size = New System.Drawing.Size(12, 10)
        Me.DeductibleBusinessTaxAmountLabel5.TabIndex = 2727
        Me.DeductibleBusinessTaxAmountLabel5.Text = "－"
        '
        'RowNumber49Label
        '
        Me.RowNumber49Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber49Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber49Label.IsEllipse = True
        Me.RowNumber49Label.Location = New System.Drawing.Point(363, 1078)
        Me.RowNumber49Label.Name = "lblNo49"
        Me.RowNumber49Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber49Label.TabIndex = 2728
        Me.RowNumber49Label.TabStop = False
        Me.RowNumber49Label.Text = "50"
        Me.RowNumber49Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKakuteiToukiJigyo
        '
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblKakuteiToukiJigyo.Appearance = Appearance87
        Me.lblKakuteiToukiJigyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKakuteiToukiJigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKakuteiToukiJigyo.Location = New System.Drawing.Point(257, 1103)
        Me.lblKakuteiToukiJigyo.Name = "lblKakuteiToukiJigyo"
        Me.lblKakuteiToukiJigyo.Size = New System.Drawing.Size(88, 35)
        Me.lblKakuteiToukiJigyo.TabIndex = 2729
        Me.lblKakuteiToukiJigyo.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既に納付の確定した当期分の事業税額"
        '
        'DeductibleBusinessTaxAmountInput
        '
        Me.DeductibleBusinessTaxAmountInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DeductibleBusinessTaxAmountInput.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DeductibleBusinessTaxAmountInput.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.DeductibleBusinessTaxAmountInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DeductibleBusinessTaxAmountInput.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DeductibleBusinessTaxAmountInput.DisabledForeColor = System.Drawing.Color.Black
        Me.DeductibleBusinessTaxAmountInput.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.DeductibleBusinessTaxAmountInput.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.DeductibleBusinessTaxAmountInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DeductibleBusinessTaxAmountInput.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.DeductibleBusinessTaxAmountInput.Location = New System.Drawing.Point(140, 1110)
        Me.DeductibleBusinessTaxAmountInput.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.DeductibleBusinessTaxAmountInput.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.DeductibleBusinessTaxAmountInput.Name = "txtSashihikiJigyoZeiGaku"
        Me.DeductibleBusinessTaxAmountInput.ReadOnly = True
        Me.DeductibleBusinessTaxAmountInput.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.DeductibleBusinessTaxAmountInput.Size = New System.Drawing.Size(108, 20)
        Me.DeductibleBusinessTaxAmountInput.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.DeductibleBusinessTaxAmountInput.TabIndex = 2730
        Me.DeductibleBusinessTaxAmountInput.TabStop = False
        Me.DeductibleBusinessTaxAmountInput.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.DeductibleBusinessTaxAmountInput.Value = Nothing
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.Location = New System.Drawing.Point(21, 1217)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine86.TabIndex = 2733
        Me.JalnorexLine86.TabStop = False
        '
        'lblKingaku51Chukan1
        '
        Me.lblKingaku51Chukan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku51Chukan1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku51Chukan1.IsEllipse = True
        Me.lblKingaku51Chukan1.Location = New System.Drawing.Point(3, 1189)
        Me.lblKingaku51Chukan1.Name = "lblKingaku51Chukan1"
        Me.lblKingaku51Chukan1.Size = New System.Drawing.Size(16, 16)
        Me.lblKingaku51Chukan1.TabIndex = 2734
        Me.lblKingaku51Chukan1.TabStop = False
        Me.lblKingaku51Chukan1.Text = "52"
        Me.lblKingaku51Chukan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku51Chukan2
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblKingaku51Chukan2.Appearance = Appearance88
        Me.lblKingaku51Chukan2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku51Chukan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku51Chukan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku51Chukan2.Location = New System.Drawing.Point(1, 1209)
        Me.lblKingaku51Chukan2.Name = "lblKingaku51Chukan2"
        Me.lblKingaku51Chukan2.Size = New System.Drawing.Size(20, 34)
        Me.lblKingaku51Chukan2.TabIndex = 2735
        Me.lblKingaku51Chukan2.Text = "の内訳"
        '
        'lblUchiwake51no1or2
        '
        Me.lblUchiwake51no1or2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblUchiwake51no1or2.JustifyFull = True
        Me.lblUchiwake51no1or2.Location = New System.Drawing.Point(51, 1139)
        Me.lblUchiwake51no1or2.Name = "lblUchiwake51no1or2"
        Me.lblUchiwake51no1or2.Size = New System.Drawing.Size(410, 12)
        Me.lblUchiwake51no1or2.TabIndex = 2736
        Me.lblUchiwake51no1or2.Text = "法第72条の2第1項第1号又は第2号に掲げる事業"
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine119.Location = New System.Drawing.Point(134, 1154)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine119.TabIndex = 2737
        Me.JalnorexLine119.TabStop = False
        '
        'lblD1ChukanShotokuwariGaku
        '
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblD1ChukanShotokuwariGaku.Appearance = Appearance89
        Me.lblD1ChukanShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ChukanShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ChukanShotokuwariGaku.JustifyFull = True
        Me.lblD1ChukanShotokuwariGaku.Location = New System.Drawing.Point(24, 1159)
        Me.lblD1ChukanShotokuwariGaku.Name = "lblD1ChukanShotokuwariGaku"
        Me.lblD1ChukanShotokuwariGaku.Size = New System.Drawing.Size(106, 22)
        Me.lblD1ChukanShotokuwariGaku.TabIndex = 2740
        Me.lblD1ChukanShotokuwariGaku.Text = "所得割"
        '
        'txtD1ChukanShotokuwariGaku
        '
        Me.txtD1ChukanShotokuwariGaku.BackColor = System.Drawing.Color.White
        Me.txtD1ChukanShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ChukanShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtD1ChukanShotokuwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ChukanShotokuwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ChukanShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ChukanShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanShotokuwariGaku.Location = New System.Drawing.Point(140, 1160)
        Me.txtD1ChukanShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ChukanShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ChukanShotokuwariGaku.Name = "txtD1ChukanShotokuwariGaku"
        Me.txtD1ChukanShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ChukanShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ChukanShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ChukanShotokuwariGaku.TabIndex = 50
        Me.txtD1ChukanShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ChukanShotokuwariGaku.Value = Nothing
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine131.Location = New System.Drawing.Point(253, 1154)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine131.TabIndex = 2743
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine132.Location = New System.Drawing.Point(387, 1154)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine132.TabIndex = 2744
        Me.JalnorexLine132.TabStop = False
        '
        'lblD1ChukanFukakachiGaku
        '
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblD1ChukanFukakachiGaku.Appearance = Appearance90
        Me.lblD1ChukanFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ChukanFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ChukanFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ChukanFukakachiGaku.JustifyFull = True
        Me.lblD1ChukanFukakachiGaku.Location = New System.Drawing.Point(255, 1159)
        Me.lblD1ChukanFukakachiGaku.Name = "lblD1ChukanFukakachiGaku"
        Me.lblD1ChukanFukakachiGaku.Size = New System.Drawing.Size(131, 22)
        Me.lblD1ChukanFukakachiGaku.TabIndex = 2745
        Me.lblD1ChukanFukakachiGaku.Text = "付加価値割"
        '
        'lblD1ChukanShihonGaku
        '
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblD1ChukanShihonGaku.Appearance = Appearance91
        Me.lblD1ChukanShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ChukanShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ChukanShihonGaku.JustifyFull = True
        Me.lblD1ChukanShihonGaku.Location = New System.Drawing.Point(24, 1191)
        Me.lblD1ChukanShihonGaku.Name = "lblD1ChukanShihonGaku"
        Me.lblD1ChukanShihonGaku.Size = New System.Drawing.Size(106, 22)
        Me.lblD1ChukanShihonGaku.TabIndex = 2751
        Me.lblD1ChukanShihonGaku.Text = "資本割"
        '
        'lblD1ChukanShunyuGaku
        '
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblD1ChukanShunyuGaku.Appearance = Appearance92
        Me.lblD1ChukanShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ChukanShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ChukanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ChukanShunyuGaku.JustifyFull = True
        Me.lblD1ChukanShunyuGaku.Location = New System.Drawing.Point(255, 1191)
        Me.lblD1ChukanShunyuGaku.Name = "lblD1ChukanShunyuGaku"
        Me.lblD1ChukanShunyuGaku.Size = New System.Drawing.Size(131, 22)
        Me.lblD1ChukanShunyuGaku.TabIndex = 2752
        Me.lblD1ChukanShunyuGaku.Text = "収入割"
        '
        'lblUchiwake51no3
        '
        Me.lblUchiwake51no3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblUchiwake51no3.JustifyFull = True
        Me.lblUchiwake51no3.Location = New System.Drawing.Point(51, 1221)
        Me.lblUchiwake51no3.Name = "lblUchiwake51no3"
        Me.lblUchiwake51no3.Size = New System.Drawing.Size(410, 12)
        Me.lblUchiwake51no3.TabIndex = 2753
        Me.lblUchiwake51no3.Text = "法第72条の2第1項第3号に掲げる事業"
        '
        'JalnorexLine156
        '
        Me.JalnorexLine156.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine156.Location = New System.Drawing.Point(253, 1235)
        Me.JalnorexLine156.Name = "JalnorexLine156"
        Me.JalnorexLine156.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine156.TabIndex = 2754
        Me.JalnorexLine156.TabStop = False
        '
        'JalnorexLine188
        '
        Me.JalnorexLine188.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine188.Location = New System.Drawing.Point(134, 1235)
        Me.JalnorexLine188.Name = "JalnorexLine188"
        Me.JalnorexLine188.Size = New System.Drawing.Size(1, 97)
        Me.JalnorexLine188.TabIndex = 2755
        Me.JalnorexLine188.TabStop = False
        '
        'lblD3ChukanShotokuwariGaku
        '
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblD3ChukanShotokuwariGaku.Appearance = Appearance93
        Me.lblD3ChukanShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ChukanShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ChukanShotokuwariGaku.JustifyFull = True
        Me.lblD3ChukanShotokuwariGaku.Location = New System.Drawing.Point(24, 1241)
        Me.lblD3ChukanShotokuwariGaku.Name = "lblD3ChukanShotokuwariGaku"
        Me.lblD3ChukanShotokuwariGaku.Size = New System.Drawing.Size(106, 22)
        Me.lblD3ChukanShotokuwariGaku.TabIndex = 2756
        Me.lblD3ChukanShotokuwariGaku.Text = "所得割"
        '
        'txtD3ChukanShotokuwariGaku
        '
        Me.txtD3ChukanShotokuwariGaku.BackColor = System.Drawing.Color.White
        Me.txtD3ChukanShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ChukanShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtD3ChukanShotokuwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ChukanShotokuwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ChukanShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ChukanShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShotokuwariGaku.Location = New System.Drawing.Point(140, 1242)
        Me.txtD3ChukanShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ChukanShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ChukanShotokuwariGaku.Name = "txtD3ChukanShotokuwariGaku"
        Me.txtD3ChukanShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ChukanShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ChukanShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShotokuwariGaku.TabIndex = 53
        Me.txtD3ChukanShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ChukanShotokuwariGaku.Value = Nothing
        '
        'lblD3ChukanFukakachiGaku
        '
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblD3ChukanFukakachiGaku.Appearance = Appearance94
        Me.lblD3ChukanFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ChukanFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ChukanFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ChukanFukakachiGaku.JustifyFull = True
        Me.lblD3ChukanFukakachiGaku.Location = New System.Drawing.Point(255, 1241)
        Me.lblD3ChukanFukakachiGaku.Name = "lblD3ChukanFukakachiGaku"
        Me.lblD3ChukanFukakachiGaku.Size = New System.Drawing.Size(131, 22)
        Me.lblD3ChukanFukakachiGaku.TabIndex = 2758
        Me.lblD3ChukanFukakachiGaku.Text = "付加価値割"
        '
        'JalnorexLine157
        '
        Me.JalnorexLine157.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine157.Location = New System.Drawing.Point(387, 1235)
        Me.JalnorexLine157.Name = "JalnorexLine157"
        Me.JalnorexLine157.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine157.TabIndex = 2759
        Me.JalnorexLine157.TabStop = False
        '
        'lblD3ChukanShunyuGaku
        '
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblD3ChukanShunyuGaku.Appearance = Appearance95
        Me.lblD3ChukanShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ChukanShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ChukanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ChukanShunyuGaku.JustifyFull = True
        Me.lblD3ChukanShunyuGaku.Location = New System.Drawing.Point(255, 1273)
        Me.lblD3ChukanShunyuGaku.Name = "lblD3ChukanShunyuGaku"
        Me.lblD3ChukanShunyuGaku.Size = New System.Drawing.Size(131, 22)
        Me.lblD3ChukanShunyuGaku.TabIndex = 2760
        Me.lblD3ChukanShunyuGaku.Text = "収入割"
        '
        'lblD3ChukanShihonGaku
        '
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblD3ChukanShihonGaku.Appearance = Appearance96
        Me.lblD3ChukanShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ChukanShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ChukanShihonGaku.JustifyFull = True
        Me.lblD3ChukanShihonGaku.Location = New System.Drawing.Point(24, 1273)
        Me.lblD3ChukanShihonGaku.Name = "lblD3ChukanShihonGaku"
        Me.lblD3ChukanShihonGaku.Size = New System.Drawing.Size(106, 22)
        Me.lblD3ChukanShihonGaku.TabIndex = 2761
        Me.lblD3ChukanShihonGaku.Text = "資本割"
        '
        'TaxBusinessTaxDeductionLabel
        '
        Appearance97.TextVAlignAsString = "Middle"
        Me.TaxBusinessTaxDeductionLabel.Appearance = Appearance97
        Me.TaxBusinessTaxDeductionLabel.BackColorInternal = System.Drawing.Color.Transparent
        Me.TaxBusinessTaxDeductionLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.TaxBusinessTaxDeductionLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.TaxBusinessTaxDeductionLabel.Location = New System.Drawing.Point(3, 1303)
        Me.TaxBusinessTaxDeductionLabel.Name = "lblSozeiJigyoZeiKojoGaku"
        Me.TaxBusinessTaxDeductionLabel.Size = New System.Drawing.Size(104, 27)
        Me.TaxBusinessTaxDeductionLabel.TabIndex = 2762
        Me.TaxBusinessTaxDeductionLabel.Text = "租税条約の実施に係る事業税額の控除額"
        '
        'JalnorexLine158
        '
        Me.JalnorexLine158.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine158.Location = New System.Drawing.Point(106, 1299)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine158.TabIndex = 2763
        Me.JalnorexLine158.TabStop = False
        Me.JalnorexLine158.Text = "ｘ"
        '
        'RowNumber51Label
        '
        Me.RowNumber51Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber51Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber51Label.IsEllipse = True
        Me.RowNumber51Label.Location = New System.Drawing.Point(363, 1110)
        Me.RowNumber51Label.Name = "lblNo51"
        Me.RowNumber51Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber51Label.TabIndex = 2764
        Me.RowNumber51Label.TabStop = False
        Me.RowNumber51Label.Text = "52"
        Me.RowNumber51Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TaxBusinessTaxDeductionInput
        '
        Me.TaxBusinessTaxDeductionInput.BackColor = System.Drawing.Color.White
        Me.TaxBusinessTaxDeductionInput.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TaxBusinessTaxDeductionInput.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.TaxBusinessTaxDeductionInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxBusinessTaxDeductionInput.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TaxBusinessTaxDeductionInput.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.TaxBusinessTaxDeductionInput.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxBusinessTaxDeductionInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxBusinessTaxDeductionInput.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.TaxBusinessTaxDeductionInput.Location = New System.Drawing.Point(140, 1306)
        Me.TaxBusinessTaxDeductionInput.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.TaxBusinessTaxDeductionInput.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.TaxBusinessTaxDeductionInput.Name = "txtSozeiJigyoZeiKojoGaku"
        Me.TaxBusinessTaxDeductionInput.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.TaxBusinessTaxDeductionInput.Size = New System.Drawing.Size(108, 20)
        Me.TaxBusinessTaxDeductionInput.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxBusinessTaxDeductionInput.TabIndex = 57
        Me.TaxBusinessTaxDeductionInput.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.TaxBusinessTaxDeductionInput.Value = Nothing
        '
        'JalnorexLine159
        '
        Me.JalnorexLine159.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
    End Sub


End Class
