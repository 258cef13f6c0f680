Partial Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーで変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblSashihiki1
        '
        Me.lblSashihiki1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblSashihiki1.JustifyFull = True
        Me.lblSashihiki1.Location = New System.Drawing.Point(23, 1788)
        Me.lblSashihiki1.Name = "lblSashihiki1"
        Me.lblSashihiki1.Size = New System.Drawing.Size(58, 14)
        Me.lblSashihiki1.TabIndex = 2933
        Me.lblSashihiki1.Text = "差　引"
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine82.Location = New System.Drawing.Point(507, 1299)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(318, 3)
        Me.JalnorexLine82.TabIndex = 2939
        Me.JalnorexLine82.TabStop = False
        '
        'lblNo77
        '
        Me.lblNo77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo77.IsEllipse = True
        Me.lblNo77.Location = New System.Drawing.Point(684, 1338)
        Me.lblNo77.Name = "lblNo77"
        Me.lblNo77.Size = New System.Drawing.Size(20, 20)
        Me.lblNo77.TabIndex = 2940
        Me.lblNo77.TabStop = False
        Me.lblNo77.Text = "78"
        Me.lblNo77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtShotokuGaku
        '
        Me.txtShotokuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtShotokuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaku.Location = New System.Drawing.Point(711, 1274)
        Me.txtShotokuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuGaku.Name = "txtShotokuGaku"
        Me.txtShotokuGaku.ReadOnly = True
        Me.txtShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaku.TabIndex = 2941
        Me.txtShotokuGaku.TabStop = False
        Me.txtShotokuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotokuGaku.Value = Nothing
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine126.Location = New System.Drawing.Point(507, 1331)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(318, 3)
        Me.JalnorexLine126.TabIndex = 2943
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine140.Location = New System.Drawing.Point(528, 1334)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(1, 115)
        Me.JalnorexLine140.TabIndex = 2944
        Me.JalnorexLine140.TabStop = False
        '
        'txtChoshuYuyoZeiGaku
        '
        Me.txtChoshuYuyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoshuYuyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoshuYuyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoshuYuyoZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoshuYuyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoshuYuyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChoshuYuyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoshuYuyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoshuYuyoZeiGaku.Location = New System.Drawing.Point(711, 1306)
        Me.txtChoshuYuyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoshuYuyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoshuYuyoZeiGaku.Name = "txtChoshuYuyoZeiGaku"
        Me.txtChoshuYuyoZeiGaku.ReadOnly = True
        Me.txtChoshuYuyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoshuYuyoZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChoshuYuyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChoshuYuyoZeiGaku.TabIndex = 2946
        Me.txtChoshuYuyoZeiGaku.TabStop = False
        Me.txtChoshuYuyoZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChoshuYuyoZeiGaku.Value = Nothing
        '
        'lblNo75
        '
        Me.lblNo75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo75.IsEllipse = True
        Me.lblNo75.Location = New System.Drawing.Point(684, 1274)
        Me.lblNo75.Name = "lblNo75"
        Me.lblNo75.Size = New System.Drawing.Size(20, 20)
        Me.lblNo75.TabIndex = 2947
        Me.lblNo75.TabStop = False
        Me.lblNo75.Text = "76"
        Me.lblNo75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo76
        '
        Me.lblNo76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo76.IsEllipse = True
        Me.lblNo76.Location = New System.Drawing.Point(684, 1306)
        Me.lblNo76.Name = "lblNo76"
        Me.lblNo76.Size = New System.Drawing.Size(20, 20)
        Me.lblNo76.TabIndex = 2948
        Me.lblNo76.TabStop = False
        Me.lblNo76.Text = "77"
        Me.lblNo76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RefundClaimLabel
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.RefundClaimLabel.Appearance = Appearance92
        Me.RefundClaimLabel.BackColorInternal = System.Drawing.Color.Transparent
        Me.RefundClaimLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.RefundClaimLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RefundClaimLabel.Location = New System.Drawing.Point(513, 1350)
        Me.RefundClaimLabel.Name = "RefundClaimLabel"
        Me.RefundClaimLabel.Size = New System.Drawing.Size(13, 90)
        Me.RefundClaimLabel.TabIndex = 2950
        Me.RefundClaimLabel.Text = "還　付　請　求"
        '
        'JalnorexLine172
        '
        Me.JalnorexLine172.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine172.Location = New System.Drawing.Point(605, 1363)
        Me.JalnorexLine172.Name = "JalnorexLine172"
        Me.JalnorexLine172.Size = New System.Drawing.Size(1, 86)
        Me.JalnorexLine172.TabIndex = 2952
        Me.JalnorexLine172.TabStop = False
        '
        'txtKampuKinyuBankName
        '
        Me.txtKampuKinyuBankName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuBankName.HighlightText = True
        Me.txtKampuKinyuBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuBankName.Location = New System.Drawing.Point(611, 1370)
        Me.txtKampuKinyuBankName.MaxLength = 20
        Me.txtKampuKinyuBankName.Name = "txtKampuKinyuBankName"
        Me.txtKampuKinyuBankName.ReadOnly = True
        Me.txtKampuKinyuBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuBankName.Size = New System.Drawing.Size(153, 20)
        Me.txtKampuKinyuBankName.TabIndex = 74
        Me.txtKampuKinyuBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtKampuKinyuShitenName
        '
        Me.txtKampuKinyuShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuShitenName.HighlightText = True
        Me.txtKampuKinyuShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuShitenName.Location = New System.Drawing.Point(611, 1397)
        Me.txtKampuKinyuShitenName.MaxLength = 20
        Me.txtKampuKinyuShitenName.Name = "txtKampuKinyuShitenName"
        Me.txtKampuKinyuShitenName.ReadOnly = True
        Me.txtKampuKinyuShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuShitenName.Size = New System.Drawing.Size(153, 20)
        Me.txtKampuKinyuShitenName.TabIndex = 75
        Me.txtKampuKinyuShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblBank
        '
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblBank.Appearance = Appearance93
        Me.lblBank.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBank.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBank.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBank.Location = New System.Drawing.Point(769, 1370)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(28, 22)
        Me.lblBank.TabIndex = 2955
        Me.lblBank.Text = "銀行"
        '
        'lblShiten
        '
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblShiten.Appearance = Appearance94
        Me.lblShiten.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiten.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiten.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiten.Location = New System.Drawing.Point(769, 1396)
        Me.lblShiten.Name = "lblShiten"
        Me.lblShiten.Size = New System.Drawing.Size(28, 22)
        Me.lblShiten.TabIndex = 2956
        Me.lblShiten.Text = "支店"
        '
        'txtKampuKinyuYokinName
        '
        Me.txtKampuKinyuYokinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuYokinName.HighlightText = True
        Me.txtKampuKinyuYokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuYokinName.Location = New System.Drawing.Point(667, 1424)
        Me.txtKampuKinyuYokinName.MaxLength = 4
        Me.txtKampuKinyuYokinName.Name = "txtKampuKinyuYokinName"
        Me.txtKampuKinyuYokinName.ReadOnly = True
        Me.txtKampuKinyuYokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuYokinName.Size = New System.Drawing.Size(36, 20)
        Me.txtKampuKinyuYokinName.TabIndex = 76
        Me.txtKampuKinyuYokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtKampuKinyuKozaNumber
        '
        Me.txtKampuKinyuKozaNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuKozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuKozaNumber.HighlightText = True
        Me.txtKampuKinyuKozaNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuKozaNumber.Location = New System.Drawing.Point(715, 1424)
        Me.txtKampuKinyuKozaNumber.MaxLength = 13
        Me.txtKampuKinyuKozaNumber.Name = "txtKampuKinyuKozaNumber"
        Me.txtKampuKinyuKozaNumber.ReadOnly = True
        Me.txtKampuKinyuKozaNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuKozaNumber.Size = New System.Drawing.Size(100, 20)
        Me.txtKampuKinyuKozaNumber.TabIndex = 77
        Me.txtKampuKinyuKozaNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtKanpuchukanNofuGaku
        '
        Me.txtKanpuchukanNofuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKanpuchukanNofuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanpuchukanNofuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKanpuchukanNofuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKanpuchukanNofuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuchukanNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKanpuchukanNofuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKanpuchukanNofuGaku.Location = New System.Drawing.Point(711, 1338)
        Me.txtKanpuchukanNofuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanpuchukanNofuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanpuchukanNofuGaku.Name = "txtKanpuchukanNofuGaku"
        Me.txtKanpuchukanNofuGaku.ReadOnly = True
        Me.txtKanpuchukanNofuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanpuchukanNofuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKanpuchukanNofuGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuchukanNofuGaku.TabIndex = 73
        Me.txtKanpuchukanNofuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKanpuchukanNofuGaku.Value = Nothing
        '
        'lblHojinKingaku1
        '
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblHojinKingaku1.Appearance = Appearance95
        Me.lblHojinKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKingaku1.JustifyFull = True
        Me.lblHojinKingaku1.Location = New System.Drawing.Point(512, 1500)
        Me.lblHojinKingaku1.Name = "lblHojinKingaku1"
        Me.lblHojinKingaku1.Size = New System.Drawing.Size(190, 14)
        Me.lblHojinKingaku1.TabIndex = 2963
        Me.lblHojinKingaku1.Text = "法人税の当期の確定税額"
        '
        'txtHeadKimatsuKobetsuShihonKingaku
        '
        Me.txtHeadKimatsuKobetsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuKobetsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuKobetsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtHeadKimatsuKobetsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuKobetsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKimatsuKobetsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuKobetsuShihonKingaku.Location = New System.Drawing.Point(711, 1457)
        Me.txtHeadKimatsuKobetsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuKobetsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuKobetsuShihonKingaku.Name = "txtHeadKimatsuKobetsuShihonKingaku"
        Me.txtHeadKimatsuKobetsuShihonKingaku.ReadOnly = True
        Me.txtHeadKimatsuKobetsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKimatsuKobetsuShihonKingaku.Size = New System.Drawing.Size(108, 20)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuKobetsuShihonKingaku.TabIndex = 2965
        Me.txtHeadKimatsuKobetsuShihonKingaku.TabStop = False
        Me.txtHeadKimatsuKobetsuShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHeadKimatsuKobetsuShihonKingaku.Value = Nothing
        '
        'txtHojinZei
        '
        Me.txtHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZei.Location = New System.Drawing.Point(711, 1496)
        Me.txtHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZei.Name = "txtHojinZei"
        Me.txtHojinZei.ReadOnly = True
        Me.txtHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZei.Size = New System.Drawing.Size(108, 20)
        Me.txtHojinZei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZei.TabIndex = 2966
        Me.txtHojinZei.TabStop = False
        Me.txtHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinZei.Value = Nothing
        '
        'lblHojinZeiEncho
        '
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblHojinZeiEncho.Appearance = Appearance96
        Me.lblHojinZeiEncho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiEncho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiEncho.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiEncho.Location = New System.Drawing.Point(768, 1634)
        Me.lblHojinZeiEncho.Name = "lblHojinZeiEncho"
        Me.lblHojinZeiEncho.Size = New System.Drawing.Size(32, 37)
        Me.lblHojinZeiEncho.TabIndex = 2976
        Me.lblHojinZeiEncho.Text = "法人税"
        '
        'lblJigyoZeiEncho
        '
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblJigyoZeiEncho.Appearance = Appearance99
        Me.lblJigyoZeiEncho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZeiEncho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZeiEncho.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZeiEncho.Location = New System.Drawing.Point(709, 1634)
        Me.lblJigyoZeiEncho.Name = "lblJigyoZeiEncho"
        Me.lblJigyoZeiEncho.Size = New System.Drawing.Size(32, 37)
        Me.lblJigyoZeiEncho.TabIndex = 2974
        Me.lblJigyoZeiEncho.Text = "事業税"
        '
        'txtKakuteiDate
        '
        Me.txtKakuteiDate.ButtonWidth = 10
        Me.txtKakuteiDate.Day = 0
        Me.txtKakuteiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtKakuteiDate.Era = "令和"
        Me.txtKakuteiDate.EraNumber = 5
        Me.txtKakuteiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtKakuteiDate.EraSetting = True
        Me.txtKakuteiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiDate.Location = New System.Drawing.Point(711, 1535)
        Me.txtKakuteiDate.Month = 0
        Me.txtKakuteiDate.Name = "txtKakuteiDate"
        Me.txtKakuteiDate.Size = New System.Drawing.Size(108, 21)
        Me.txtKakuteiDate.TabIndex = 78
        Me.txtKakuteiDate.Value = New Date(CType(0, Long))
        Me.txtKakuteiDate.Year = 0
        '
        'txtKaisaniDate
        '
        Me.txtKaisaniDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaisaniDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtKaisaniDate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaisaniDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtKaisaniDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKaisaniDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtKaisaniDate.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKaisaniDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtKaisaniDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaisaniDate.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKaisaniDate.Location = New System.Drawing.Point(711, 1570)
        Me.txtKaisaniDate.Name = "txtKaisaniDate"
        Me.txtKaisaniDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKaisaniDate.ReadOnly = True
        Me.txtKaisaniDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaisaniDate.Size = New System.Drawing.Size(108, 20)
        Me.txtKaisaniDate.TabIndex = 2970
        Me.txtKaisaniDate.TabStop = False
        Me.txtKaisaniDate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaisaniDate.Value = Nothing
        '
        'txtZanyoZaisamBumpaiDate
        '
        Me.txtZanyoZaisamBumpaiDate.ButtonWidth = 10
        Me.txtZanyoZaisamBumpaiDate.Day = 0
        Me.txtZanyoZaisamBumpaiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtZanyoZaisamBumpaiDate.Era = "令和"
        Me.txtZanyoZaisamBumpaiDate.EraNumber = 5
        Me.txtZanyoZaisamBumpaiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtZanyoZaisamBumpaiDate.EraSetting = True
        Me.txtZanyoZaisamBumpaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZanyoZaisamBumpaiDate.Location = New System.Drawing.Point(711, 1605)
        Me.txtZanyoZaisamBumpaiDate.Month = 0
        Me.txtZanyoZaisamBumpaiDate.Name = "txtZanyoZaisamBumpaiDate"
        Me.txtZanyoZaisamBumpaiDate.Size = New System.Drawing.Size(108, 21)
        Me.txtZanyoZaisamBumpaiDate.TabIndex = 79
        Me.txtZanyoZaisamBumpaiDate.Value = New Date(CType(0, Long))
        Me.txtZanyoZaisamBumpaiDate.Year = 0
        '
        'lblEnchoUmu
        '
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblEnchoUmu.Appearance = Appearance100
        Me.lblEnchoUmu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEnchoUmu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEnchoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnchoUmu.JustifyFull = True
        Me.lblEnchoUmu.Location = New System.Drawing.Point(512, 1641)
        Me.lblEnchoUmu.Name = "lblEnchoUmu"
        Me.lblEnchoUmu.Size = New System.Drawing.Size(190, 26)
        Me.lblEnchoUmu.TabIndex = 2972
        Me.lblEnchoUmu.Text = "申告期限の延長の処分(承認)の有無"
        '
        'lblZanyoZaisamBumpaiDate1
        '
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblZanyoZaisamBumpaiDate1.Appearance = Appearance101
        Me.lblZanyoZaisamBumpaiDate1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZanyoZaisamBumpaiDate1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZanyoZaisamBumpaiDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZanyoZaisamBumpaiDate1.JustifyFull = True
        Me.lblZanyoZaisamBumpaiDate1.Location = New System.Drawing.Point(512, 1604)
        Me.lblZanyoZaisamBumpaiDate1.Name = "lblZanyoZaisamBumpaiDate1"
        Me.lblZanyoZaisamBumpaiDate1.Size = New System.Drawing.Size(190, 26)
        Me.lblZanyoZaisamBumpaiDate1.TabIndex = 2973
        Me.lblZanyoZaisamBumpaiDate1.Text = "残余財産の最後の分配又は引渡しの日"
        '
        'txtEnchoJigyoZei
        '
        Me.txtEnchoJigyoZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoJigyoZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoJigyoZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEnchoJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEnchoJigyoZei.Location = New System.Drawing.Point(746, 1643)
        Me.txtEnchoJigyoZei.Name = "txtEnchoJigyoZei"
        Me.txtEnchoJigyoZei.ReadOnly = True
        Me.txtEnchoJigyoZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEnchoJigyoZei.Size = New System.Drawing.Size(19, 20)
        Me.txtEnchoJigyoZei.TabIndex = 2975
        Me.txtEnchoJigyoZei.TabStop = False
        Me.txtEnchoJigyoZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtEnchoHojinZei
        '
        Me.txtEnchoHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEnchoHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEnchoHojinZei.Location = New System.Drawing.Point(803, 1643)
        Me.txtEnchoHojinZei.Name = "txtEnchoHojinZei"
        Me.txtEnchoHojinZei.ReadOnly = True
        Me.txtEnchoHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEnchoHojinZei.Size = New System.Drawing.Size(19, 20)
        Me.txtEnchoHojinZei.TabIndex = 2977
        Me.txtEnchoHojinZei.TabStop = False
        Me.txtEnchoHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblHojinShinkokuShurui
        '
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblHojinShinkokuShurui.Appearance = Appearance102
        Me.lblHojinShinkokuShurui.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinShinkokuShurui.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinShinkokuShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShinkokuShurui.JustifyFull = True
    End Sub

End Class
