Partial Public Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'NOTE: 次のプロシージャは、Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。   
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()

        Dim btnKeiZengoShotokuG1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnKingaku39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnKingaku40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD1Shotokuwa As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnKingaku51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD1ChukanShotokuwari As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD1Fukakachi As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD1Shihonwari As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD1ChukanShunyuwari As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD3Shotokuwa As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD3Fukakachi As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD3ChukanShunyuwari As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnD3Shihonwari As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnSozeiJigyoZeiKojoG As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine155.Location = New System.Drawing.Point(134, 1072)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine155.TabIndex = 2716
        Me.JalnorexLine155.TabStop = False
        '
        'lblJigyoTokuteiKifuKojoGaku
        '
        btnKeiZengoShotokuG1.TextVAlignAsString = "Top"
        Me.lblJigyoTokuteiKifuKojoGaku.Appearance = btnKeiZengoShotokuG1
        Me.lblJigyoTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(3, 1077)
        Me.lblJigyoTokuteiKifuKojoGaku.Name = "lblJigyoTokuteiKifuKojoGaku"
        Me.lblJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(103, 22)
        Me.lblJigyoTokuteiKifuKojoGaku.TabIndex = 2717
        Me.lblJigyoTokuteiKifuKojoGaku.Text = "事業税の特定寄附金税額控除額"
        '
        'lblNo47
        '
        Me.lblNo47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo47.IsEllipse = True
        Me.lblNo47.Location = New System.Drawing.Point(363, 1046)
        Me.lblNo47.Name = "lblNo47"
        Me.lblNo47.Size = New System.Drawing.Size(20, 20)
        Me.lblNo47.TabIndex = 2718
        Me.lblNo47.TabStop = False
        Me.lblNo47.Text = "48"
        Me.lblNo47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtJigyoTokuteiKifuKojoGaku
        '
        Me.txtJigyoTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtJigyoTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtJigyoTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyoTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(140, 1078)
        Me.txtJigyoTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTokuteiKifuKojoGaku.Name = "txtJigyoTokuteiKifuKojoGaku"
        Me.txtJigyoTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.GotoNextControl, GrapeCity.Win.Input.KeyActions.GotoPreviousControl})
        Me.txtJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTokuteiKifuKojoGaku.TabIndex = 46
        Me.txtJigyoTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtJigyoTokuteiKifuKojoGaku.Value = Nothing
        '
        'txtJigyoZeiTotal
        '
        Me.txtJigyoZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtJigyoZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyoZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJigyoZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJigyoZeiTotal.Location = New System.Drawing.Point(392, 1046)
        Me.txtJigyoZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoZeiTotal.Name = "txtJigyoZeiTotal"
        Me.txtJigyoZeiTotal.ReadOnly = True
        Me.txtJigyoZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.GotoNextControl, GrapeCity.Win.Input.KeyActions.GotoPreviousControl})
        Me.txtJigyoZeiTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiTotal.TabIndex = 2721
        Me.txtJigyoZeiTotal.TabStop = False
        Me.txtJigyoZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtJigyoZeiTotal.Value = Nothing
        '
        'lblSashihikiJigyoZeiGaku1
        '
        btnKingaku39.TextVAlignAsString = "Middle"
        Me.lblSashihikiJigyoZeiGaku1.Appearance = btnKingaku39
        Me.lblSashihikiJigyoZeiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiJigyoZeiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiJigyoZeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiJigyoZeiGaku1.Location = New System.Drawing.Point(8, 1107)
        Me.lblSashihikiJigyoZeiGaku1.Name = "lblSashihikiJigyoZeiGaku1"
        Me.lblSashihikiJigyoZeiGaku1.Size = New System.Drawing.Size(81, 12)
        Me.lblSashihikiJigyoZeiGaku1.TabIndex = 2722
        Me.lblSashihikiJigyoZeiGaku1.Text = "差引事業税額"
        '
        'lblSashihikiJigyoZeiGaku2
        '
        Me.lblSashihikiJigyoZeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZeiGaku2.IsEllipse = True
        Me.lblSashihikiJigyoZeiGaku2.Location = New System.Drawing.Point(13, 1121)
        Me.lblSashihikiJigyoZeiGaku2.Name = "lblSashihikiJigyoZeiGaku2"
        Me.lblSashihikiJigyoZeiGaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiJigyoZeiGaku2.TabIndex = 2723
        Me.lblSashihikiJigyoZeiGaku2.TabStop = False
        Me.lblSashihikiJigyoZeiGaku2.Text = "48"
        Me.lblSashihikiJigyoZeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiJigyoZeiGaku4
        '
        Me.lblSashihikiJigyoZeiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZeiGaku4.IsEllipse = True
        Me.lblSashihikiJigyoZeiGaku4.Location = New System.Drawing.Point(39, 1121)
        Me.lblSashihikiJigyoZeiGaku4.Name = "lblSashihikiJigyoZeiGaku4"
        Me.lblSashihikiJigyoZeiGaku4.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiJigyoZeiGaku4.TabIndex = 2724
        Me.lblSashihikiJigyoZeiGaku4.TabStop = False
        Me.lblSashihikiJigyoZeiGaku4.Text = "49"
        Me.lblSashihikiJigyoZeiGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiJigyoZeiGaku6
        '
        Me.lblSashihikiJigyoZeiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZeiGaku6.IsEllipse = True
        Me.lblSashihikiJigyoZeiGaku6.Location = New System.Drawing.Point(65, 1121)
        Me.lblSashihikiJigyoZeiGaku6.Name = "lblSashihikiJigyoZeiGaku6"
        Me.lblSashihikiJigyoZeiGaku6.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiJigyoZeiGaku6.TabIndex = 2725
        Me.lblSashihikiJigyoZeiGaku6.TabStop = False
        Me.lblSashihikiJigyoZeiGaku6.Text = "50"
        Me.lblSashihikiJigyoZeiGaku6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiJigyoZeiGaku5
        '
        btnKingaku40.TextHAlignAsString = "Center"
        btnKingaku40.TextVAlignAsString = "Middle"
        Me.lblSashihikiJigyoZeiGaku5.Appearance = btnKingaku40
        Me.lblSashihikiJigyoZeiGaku5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiJigyoZeiGaku5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiJigyoZeiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku5.Location = New System.Drawing.Point(51, 1123)
        Me.lblSashihikiJigyoZeiGaku5.Name = "lblSashihikiJigyoZeiGaku5"
        Me.lblSashihikiJigyoZeiGaku5.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihikiJigyoZeiGaku5.TabIndex = 2727
        Me.lblSashihikiJigyoZeiGaku5.Text = "－"
        '
        'lblNo49
        '
        Me.lblNo49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo49.IsEllipse = True
        Me.lblNo49.Location = New System.Drawing.Point(363, 1078)
        Me.lblNo49.Name = "lblNo49"
        Me.lblNo49.Size = New System.Drawing.Size(20, 20)
        Me.lblNo49.TabIndex = 2728
        Me.lblNo49.TabStop = False
        Me.lblNo49.Text = "50"
        Me.lblNo49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKakuteiToukiJigyo
        '
        btnD1Shotokuwa.TextVAlignAsString = "Middle"
        Me.lblKakuteiToukiJigyo.Appearance = btnD1Shotokuwa
        Me.lblKakuteiToukiJigyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKakuteiToukiJigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKakuteiToukiJigyo.Location = New System.Drawing.Point(257, 1103)
        Me.lblKakuteiToukiJigyo.Name = "lblKakuteiToukiJigyo"
        Me.lblKakuteiToukiJigyo.Size = New System.Drawing.Size(88, 35)
        Me.lblKakuteiToukiJigyo.TabIndex = 2729
        Me.lblKakuteiToukiJigyo.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既に納付の確定した当期分の事業税額"
        '
        'txtSashihikiJigyoZeiGaku
        '
        Me.txtSashihikiJigyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiJigyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiJigyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtSashihikiJigyoZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiJigyoZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiJigyoZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiJigyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiJigyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiJigyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiJigyoZeiGaku.Location = New System.Drawing.Point(140, 1110)
        Me.txtSashihikiJigyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiJigyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiJigyoZeiGaku.Name = "txtSashihikiJigyoZeiGaku"
        Me.txtSashihikiJigyoZeiGaku.ReadOnly = True
        Me.txtSashihikiJigyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.GotoNextControl, GrapeCity.Win.Input.KeyActions.GotoPreviousControl})
        Me.txtSashihikiJigyoZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiJigyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZeiGaku.TabIndex = 2730
        Me.txtSashihikiJigyoZeiGaku.TabStop = False
        Me.txtSashihikiJigyoZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSashihikiJigyoZeiGaku.Value = Nothing
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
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
        btnKingaku51.TextHAlignAsString = "Center"
        btnKingaku51.TextVAlignAsString = "Middle"
        Me.lblKingaku51Chukan2.Appearance = btnKingaku51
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
        Me.JalnorexLine119.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine119.Location = New System.Drawing.Point(134, 1154)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine119.TabIndex = 2737
        Me.JalnorexLine119.TabStop = False
        '
        'lblD1ChukanShotokuwariGaku
        '
        btnD1ChukanShotokuwari.TextVAlignAsString = "Middle"
        Me.lblD1ChukanShotokuwariGaku.Appearance = btnD1ChukanShotokuwari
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
        Me.txtD1ChukanShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtD1ChukanShotokuwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ChukanShotokuwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ChukanShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ChukanShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanShotokuwariGaku.Location = New System.Drawing.Point(140, 1160)
        Me.txtD1ChukanShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ChukanShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ChukanShotokuwariGaku.Name = "txtD1ChukanShotokuwariGaku"
        Me.txtD1ChukanShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.GotoNextControl, GrapeCity.Win.Input.KeyActions.GotoPreviousControl})
        Me.txtD1ChukanShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ChukanShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ChukanShotokuwariGaku.TabIndex = 50
        Me.txtD1ChukanShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtD1ChukanShotokuwariGaku.Value = Nothing
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine131.Location = New System.Drawing.Point(253, 1154)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine131.TabIndex = 2743
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine132.Location = New System.Drawing.Point(387, 1154)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine132.TabIndex = 2744
        Me.JalnorexLine132.TabStop = False
        '
        'lblD1ChukanFukakachiGaku
        '
        btnD1Fukakachi.TextVAlignAsString = "Middle"
        Me.lblD1ChukanFukakachiGaku.Appearance = btnD1Fukakachi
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
        btnD1Shihonwari.TextVAlignAsString = "Middle"
        Me.lblD1ChukanShihonGaku.Appearance = btnD1Shihonwari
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
        btnD1ChukanShunyuwari.TextVAlignAsString = "Middle"
        Me.lblD1ChukanShunyuGaku.Appearance = btnD1ChukanShunyuwari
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
        Me.JalnorexLine156.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine156.Location = New System.Drawing.Point(253, 1235)
        Me.JalnorexLine156.Name = "JalnorexLine156"
        Me.JalnorexLine156.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine156.TabIndex = 2754
        Me.JalnorexLine156.TabStop = False
        '
        'JalnorexLine188
        '
        Me.JalnorexLine188.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine188.Location = New System.Drawing.Point(134, 1235)
        Me.JalnorexLine188.Name = "JalnorexLine188"
        Me.JalnorexLine188.Size = New System.Drawing.Size(1, 97)
        Me.JalnorexLine188.TabIndex = 2755
        Me.JalnorexLine188.TabStop = False
        '
        'lblD3ChukanShotokuwariGaku
        '
        btnD3Shotokuwa.TextVAlignAsString = "Middle"
        Me.lblD3ChukanShotokuwariGaku.Appearance = btnD3Shotokuwa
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
        Me.txtD3ChukanShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtD3ChukanShotokuwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ChukanShotokuwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ChukanShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ChukanShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShotokuwariGaku.Location = New System.Drawing.Point(140, 1242)
        Me.txtD3ChukanShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ChukanShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ChukanShotokuwariGaku.Name = "txtD3ChukanShotokuwariGaku"
        Me.txtD3ChukanShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.GotoNextControl, GrapeCity.Win.Input.KeyActions.GotoPreviousControl})
        Me.txtD3ChukanShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ChukanShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShotokuwariGaku.TabIndex = 53
        Me.txtD3ChukanShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtD3ChukanShotokuwariGaku.Value = Nothing
        '
        'lblD3ChukanFukakachiGaku
        '
        btnD3Fukakachi.TextVAlignAsString = "Middle"
        Me.lblD3ChukanFukakachiGaku.Appearance = btnD3Fukakachi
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
        Me.JalnorexLine157.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine157.Location = New System.Drawing.Point(387, 1235)
        Me.JalnorexLine157.Name = "JalnorexLine157"
        Me.JalnorexLine157.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine157.TabIndex = 2759
        Me.JalnorexLine157.TabStop = False
        '
        'lblD3ChukanShunyuGaku
        '
        btnD3ChukanShunyuwari.TextVAlignAsString = "Middle"
        Me.lblD3ChukanShunyuGaku.Appearance = btnD3ChukanShunyuwari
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
        btnD3Shihonwari.TextVAlignAsString = "Middle"
        Me.lblD3ChukanShihonGaku.Appearance = btnD3Shihonwari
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
        'lblSozeiJigyoZeiKojoGaku
        '
        btnSozeiJigyoZeiKojoG.TextVAlignAsString = "Middle"
        Me.lblSozeiJigyoZeiKojoGaku.Appearance = btnSozeiJigyoZeiKojoG
        Me.lblSozeiJigyoZeiKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJigyoZeiKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSozeiJigyoZeiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblSozeiJigyoZeiKojoGaku.Location = New System.Drawing.Point(3, 1303)
        Me.lblSozeiJigyoZeiKojoGaku.Name = "lblSozeiJigyoZeiKojoGaku"
        Me.lblSozeiJigyoZeiKojoGaku.Size = New System.Drawing.Size(104, 27)
        Me.lblSozeiJigyoZeiKojoGaku.TabIndex = 2762
        Me.lblSozeiJigyoZeiKojoGaku.Text = "租税条約の実施に係る事業税額の控除額"
        '
        'JalnorexLine158
        '
        Me.JalnorexLine158.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine158.Location = New System.Drawing.Point(106, 1299)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine158.TabIndex = 2763
        Me.JalnorexLine158.TabStop = False
        Me.JalnorexLine158.Text = "ｘ"
        '
        'lblNo51
        '
        Me.lblNo51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo51.IsEllipse = True
        Me.lblNo51.Location = New System.Drawing.Point(363, 1110)
        Me.lblNo51.Name = "lblNo51"
        Me.lblNo51.Size = New System.Drawing.Size(20, 20)
        Me.lblNo51.TabIndex = 2764
        Me.lblNo51.TabStop = False
        Me.lblNo51.Text = "52"
        Me.lblNo51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSozeiJigyoZeiKojoGaku
        '
        Me.txtSozeiJigyoZeiKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtSozeiJigyoZeiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeiJigyoZeiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtSozeiJigyoZeiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam


    End Sub


End Class
