Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtHojinNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHojinNozeichiAddress1.HighlightText = True
        Me.txtHojinNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinNozeichiAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.None
        Me.txtHojinNozeichiAddress1.IsScaleChanging = False
        Me.txtHojinNozeichiAddress1.Location = New System.Drawing.Point(54, 133)
        Me.txtHojinNozeichiAddress1.MaxLength = 30
        Me.txtHojinNozeichiAddress1.MaxRow = 4
        Me.txtHojinNozeichiAddress1.Name = "txtHojinNozeichiAddress1"
        Me.txtHojinNozeichiAddress1.ReadOnly = True
        Me.txtHojinNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHojinNozeichiAddress1.Size = New System.Drawing.Size(215, 63)
        Me.txtHojinNozeichiAddress1.TabIndex = 3245
        Me.txtHojinNozeichiAddress1.TabStop = False
        Me.txtHojinNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinNozeichiAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'cboYokuChukan
        '
        Me.cboYokuChukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboYokuChukan.ControlEffect = GrapeCity.Win.Input.ControlEffect.TitledFlat
        Me.cboYokuChukan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cboYokuChukan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYokuChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokuChukan.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "要", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "否", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True)})
        Me.cboYokuChukan.Location = New System.Drawing.Point(643, 1789)
        Me.cboYokuChukan.Name = "cboYokuChukan"
        Me.cboYokuChukan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboYokuChukan.Size = New System.Drawing.Size(36, 20)
        Me.cboYokuChukan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboYokuChukan.TabIndex = 80
        Me.cboYokuChukan.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboYokuChukan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboYokuChukan.Value = ""
        '
        'lblToukiChihohoujin0
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin0.Appearance = Appearance49
        Me.lblToukiChihohoujin0.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin0.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblToukiChihohoujin0.Location = New System.Drawing.Point(2, 1720)
        Me.lblToukiChihohoujin0.Name = "lblToukiChihohoujin0"
        Me.lblToukiChihohoujin0.Size = New System.Drawing.Size(69, 12)
        Me.lblToukiChihohoujin0.TabIndex = 3243
        Me.lblToukiChihohoujin0.Text = "(内中間申告分)"
        '
        'lblD3ShotokuwariSogaku1
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblD3ShotokuwariSogaku1.Appearance = Appearance50
        Me.lblD3ShotokuwariSogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShotokuwariSogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShotokuwariSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuwariSogaku1.JustifyFull = True
        Me.lblD3ShotokuwariSogaku1.Location = New System.Drawing.Point(107, 802)
        Me.lblD3ShotokuwariSogaku1.Name = "lblD3ShotokuwariSogaku1"
        Me.lblD3ShotokuwariSogaku1.Size = New System.Drawing.Size(35, 13)
        Me.lblD3ShotokuwariSogaku1.TabIndex = 3242
        Me.lblD3ShotokuwariSogaku1.Text = "別表5"
        '
        'lblD3ShotokuwariSogaku2
        '
        Me.lblD3ShotokuwariSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblD3ShotokuwariSogaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShotokuwariSogaku2.IsEllipse = True
        Me.lblD3ShotokuwariSogaku2.Location = New System.Drawing.Point(142, 802)
        Me.lblD3ShotokuwariSogaku2.Name = "lblD3ShotokuwariSogaku2"
        Me.lblD3ShotokuwariSogaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblD3ShotokuwariSogaku2.TabIndex = 3241
        Me.lblD3ShotokuwariSogaku2.TabStop = False
        Me.lblD3ShotokuwariSogaku2.Text = "35"
        Me.lblD3ShotokuwariSogaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ShotokuwariSogakuKazeiGaku1
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Appearance = Appearance51
        Me.lblD1ShotokuwariSogakuKazeiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShotokuwariSogakuKazeiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuwariSogakuKazeiGaku1.JustifyFull = True
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Location = New System.Drawing.Point(107, 418)
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Name = "lblD1ShotokuwariSogakuKazeiGaku1"
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Size = New System.Drawing.Size(35, 13)
        Me.lblD1ShotokuwariSogakuKazeiGaku1.TabIndex = 3240
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Text = "別表5"
        '
        'lblD1ShotokuwariSogakuKazeiGaku2
        '
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblD1ShotokuwariSogakuKazeiGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShotokuwariSogakuKazeiGaku2.IsEllipse = True
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Location = New System.Drawing.Point(142, 418)
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Name = "lblD1ShotokuwariSogakuKazeiGaku2"
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblD1ShotokuwariSogakuKazeiGaku2.TabIndex = 3239
        Me.lblD1ShotokuwariSogakuKazeiGaku2.TabStop = False
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Text = "35"
        Me.lblD1ShotokuwariSogakuKazeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1ChukanShihonGaku
        '
        Me.txtD1ChukanShihonGaku.BackColor = System.Drawing.Color.White
        Me.txtD1ChukanShihonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ChukanShihonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD1ChukanShihonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ChukanShihonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ChukanShihonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanShihonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ChukanShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanShihonGaku.Location = New System.Drawing.Point(140, 1192)
        Me.txtD1ChukanShihonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ChukanShihonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ChukanShihonGaku.Name = "txtD1ChukanShihonGaku"
        Me.txtD1ChukanShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ChukanShihonGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ChukanShihonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ChukanShihonGaku.TabIndex = 52
        Me.txtD1ChukanShihonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ChukanShihonGaku.Value = Nothing
        '
        'txtChohyoSakuseiKbn
        '
        Me.txtChohyoSakuseiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChohyoSakuseiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoSakuseiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoSakuseiKbn.Location = New System.Drawing.Point(330, 32)
        Me.txtChohyoSakuseiKbn.MaxLength = 10
        Me.txtChohyoSakuseiKbn.Name = "txtChohyoSakuseiKbn"
        Me.txtChohyoSakuseiKbn.ReadOnly = True
        Me.txtChohyoSakuseiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChohyoSakuseiKbn.Size = New System.Drawing.Size(82, 20)
        Me.txtChohyoSakuseiKbn.TabIndex = 3237
        Me.txtChohyoSakuseiKbn.TabStop = False
        Me.txtChohyoSakuseiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChohyoSakuseiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboChohyoSakuseiAutoHandanKbn
        '
        Me.cboChohyoSakuseiAutoHandanKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChohyoSakuseiAutoHandanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboChohyoSakuseiAutoHandanKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(1, Nothing, "自動判断", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(2, Nothing, "作成しない(標準税率適用)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(3, Nothing, "作成する(標準税率不適用)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboChohyoSakuseiAutoHandanKbn.Location = New System.Drawing.Point(157, 32)
        Me.cboChohyoSakuseiAutoHandanKbn.MaxDropDownItems = 15
        Me.cboChohyoSakuseiAutoHandanKbn.Name = "cboChohyoSakuseiAutoHandanKbn"
        Me.cboChohyoSakuseiAutoHandanKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboChohyoSakuseiAutoHandanKbn.Size = New System.Drawing.Size(169, 20)
        Me.cboChohyoSakuseiAutoHandanKbn.TabIndex = 1
        Me.cboChohyoSakuseiAutoHandanKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboChohyoSakuseiAutoHandanKbn.Value = ""
        '
        'lblChohyoSakuseiAutoHandanKbn
        '
        Appearance52.TextHAlignAsString = "Left"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblChohyoSakuseiAutoHandanKbn.Appearance = Appearance52
        Me.lblChohyoSakuseiAutoHandanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblChohyoSakuseiAutoHandanKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChohyoSakuseiAutoHandanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChohyoSakuseiAutoHandanKbn.Location = New System.Drawing.Point(0, 32)
        Me.lblChohyoSakuseiAutoHandanKbn.Name = "lblChohyoSakuseiAutoHandanKbn"
        Me.lblChohyoSakuseiAutoHandanKbn.Size = New System.Drawing.Size(172, 20)
        Me.lblChohyoSakuseiAutoHandanKbn.TabIndex = 3238
        Me.lblChohyoSakuseiAutoHandanKbn.Text = "第六号様式別表十四："
        '
        'txtD1FukakachiZeiRitsu
        '
        Me.txtD1FukakachiZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1FukakachiZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD1FukakachiZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1FukakachiZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1FukakachiZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1FukakachiZeiRitsu.Location = New System.Drawing.Point(304, 631)
        Me.txtD1FukakachiZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1FukakachiZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiZeiRitsu.Name = "txtD1FukakachiZeiRitsu"
        Me.txtD1FukakachiZeiRitsu.ReadOnly = True
        Me.txtD1FukakachiZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1FukakachiZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1FukakachiZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiZeiRitsu.TabIndex = 40
        Me.txtD1FukakachiZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1FukakachiZeiRitsu.Value = Nothing
        '
        'txtD1ShihonZeiRitsu
        '
        Me.txtD1ShihonZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1ShihonZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD1ShihonZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1ShihonZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShihonZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1ShihonZeiRitsu.Location = New System.Drawing.Point(304, 695)
        Me.txtD1ShihonZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1ShihonZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonZeiRitsu.Name = "txtD1ShihonZeiRitsu"
        Me.txtD1ShihonZeiRitsu.ReadOnly = True
        Me.txtD1ShihonZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ShihonZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1ShihonZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonZeiRitsu.TabIndex = 41
        Me.txtD1ShihonZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShihonZeiRitsu.Value = Nothing
        '
        'txtD3ShihonZeiRitsu
        '
        Me.txtD3ShihonZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ShihonZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShihonZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD3ShihonZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShihonZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShihonZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShihonZeiRitsu.Location = New System.Drawing.Point(304, 950)
        Me.txtD3ShihonZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ShihonZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShihonZeiRitsu.Name = "txtD3ShihonZeiRitsu"
        Me.txtD3ShihonZeiRitsu.ReadOnly = True
        Me.txtD3ShihonZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShihonZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ShihonZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonZeiRitsu.TabIndex = 44
        Me.txtD3ShihonZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShihonZeiRitsu.Value = Nothing
        '
        'txtD3FukakachiZeiRitsu
        '
        Me.txtD3FukakachiZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3FukakachiZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3FukakachiZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD3FukakachiZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3FukakachiZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3FukakachiZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3FukakachiZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3FukakachiZeiRitsu.Location = New System.Drawing.Point(304, 887)
        Me.txtD3FukakachiZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3FukakachiZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3FukakachiZeiRitsu.Name = "txtD3FukakachiZeiRitsu"
        Me.txtD3FukakachiZeiRitsu.ReadOnly = True
        Me.txtD3FukakachiZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3FukakachiZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3FukakachiZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3FukakachiZeiRitsu.TabIndex = 43
        Me.txtD3FukakachiZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3FukakachiZeiRitsu.Value = Nothing
        '
        'txtD3ShotokuwariZeiRitsu
        '
        Me.txtD3ShotokuwariZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ShotokuwariZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD3ShotokuwariZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShotokuwariZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShotokuwariZeiRitsu.Location = New System.Drawing.Point(304, 824)
        Me.txtD3ShotokuwariZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ShotokuwariZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeiRitsu.Name = "txtD3ShotokuwariZeiRitsu"
        Me.txtD3ShotokuwariZeiRitsu.ReadOnly = True
        Me.txtD3ShotokuwariZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShotokuwariZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ShotokuwariZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeiRitsu.TabIndex = 42
        Me.txtD3ShotokuwariZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShotokuwariZeiRitsu.Value = Nothing
        '
        'lblPct35
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblPct35.Appearance = Appearance53
        Me.lblPct35.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct35.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct35.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct35.Location = New System.Drawing.Point(359, 632)
        Me.lblPct35.Name = "lblPct35"
        Me.lblPct35.Size = New System.Drawing.Size(28, 18)
        Me.lblPct35.TabIndex = 3235
        Me.lblPct35.Text = "/100"
        '
        'lblPct37
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblPct37.Appearance = Appearance54
        Me.lblPct37.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct37.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct37.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct37.Location = New System.Drawing.Point(359, 696)
        Me.lblPct37.Name = "lblPct37"
        Me.lblPct37.Size = New System.Drawing.Size(28, 18)
        Me.lblPct37.TabIndex = 3234
        Me.lblPct37.Text = "/100"
        '
        'lblPct43
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblPct43.Appearance = Appearance55
        Me.lblPct43.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct43.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct43.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct43.Location = New System.Drawing.Point(359, 889)
        Me.lblPct43.Name = "lblPct43"
        Me.lblPct43.Size = New System.Drawing.Size(28, 18)
        Me.lblPct43.TabIndex = 3233
        Me.lblPct43.Text = "/100"
        '
        'lblPct45
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblPct45.Appearance = Appearance56
        Me.lblPct45.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct45.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct45.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct45.Location = New System.Drawing.Point(359, 950)
        Me.lblPct45.Name = "lblPct45"
        Me.lblPct45.Size = New System.Drawing.Size(28, 18)
        Me.lblPct45.TabIndex = 3232
        Me.lblPct45.Text = "/100"
        '
        'txtD3NofuJigyoZeiFukakachiGaku
        '
        Me.txtD3NofuJigyoZeiFukakachiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3NofuJigyoZeiFukakachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3NofuJigyoZeiFukakachiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD3NofuJigyoZeiFukakachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiFukakachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD3NofuJigyoZeiFukakachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiFukakachiGaku.Location = New System.Drawing.Point(392, 1438)
        Me.txtD3NofuJigyoZeiFukakachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiFukakachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3NofuJigyoZeiFukakachiGaku.Name = "txtD3NofuJigyoZeiFukakachiGaku"
        Me.txtD3NofuJigyoZeiFukakachiGaku.ReadOnly = True
        Me.txtD3NofuJigyoZeiFukakachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3NofuJigyoZeiFukakachiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiFukakachiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiFukakachiGaku.TabIndex = 62
        Me.txtD3NofuJigyoZeiFukakachiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3NofuJigyoZeiFukakachiGaku.Value = Nothing
        '
        'txtD3NofuJigyoZeiShihonGaku
        '
        Me.txtD3NofuJigyoZeiShihonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3NofuJigyoZeiShihonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3NofuJigyoZeiShihonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD3NofuJigyoZeiShihonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShihonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD3NofuJigyoZeiShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShihonGaku.Location = New System.Drawing.Point(140, 1470)
        Me.txtD3NofuJigyoZeiShihonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiShihonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3NofuJigyoZeiShihonGaku.Name = "txtD3NofuJigyoZeiShihonGaku"
        Me.txtD3NofuJigyoZeiShihonGaku.ReadOnly = True
        Me.txtD3NofuJigyoZeiShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3NofuJigyoZeiShihonGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiShihonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShihonGaku.TabIndex = 63
        Me.txtD3NofuJigyoZeiShihonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3NofuJigyoZeiShihonGaku.Value = Nothing
        '
        'txtD1NofuJigyoZeiShihonGaku
        '
        Me.txtD1NofuJigyoZeiShihonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1NofuJigyoZeiShihonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1NofuJigyoZeiShihonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD1NofuJigyoZeiShihonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1NofuJigyoZeiShihonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD1NofuJigyoZeiShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD1NofuJigyoZeiShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
