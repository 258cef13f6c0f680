Partial Public Class frmHtsChihoBasic
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiStandardKampuKojoGaku
        '
        Me.txtKazeiStandardKampuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardKampuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiStandardKampuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardKampuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiStandardKampuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardKampuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardKampuKojoGaku.Location = New System.Drawing.Point(695, 87)
        Me.txtKazeiStandardKampuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardKampuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardKampuKojoGaku.Name = "txtKazeiStandardKampuKojoGaku"
        Me.txtKazeiStandardKampuKojoGaku.ReadOnly = True
        Me.txtKazeiStandardKampuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardKampuKojoGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtKazeiStandardKampuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiStandardKampuKojoGaku.TabIndex = 13
        Me.txtKazeiStandardKampuKojoGaku.Value = Nothing
        '
        'lblHojinShotokuGakuNo
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblHojinShotokuGakuNo.Appearance = Appearance71
        Me.lblHojinShotokuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinShotokuGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShotokuGakuNo.Location = New System.Drawing.Point(245, 212)
        Me.lblHojinShotokuGakuNo.Name = "lblHojinShotokuGakuNo"
        Me.lblHojinShotokuGakuNo.Size = New System.Drawing.Size(29, 23)
        Me.lblHojinShotokuGakuNo.TabIndex = 1309
        Me.lblHojinShotokuGakuNo.Text = "70"
        '
        'lblShotokuSashihikiTotalNo
        '
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalNo.Appearance = Appearance76
        Me.lblShotokuSashihikiTotalNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuSashihikiTotalNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalNo.Location = New System.Drawing.Point(245, 136)
        Me.lblShotokuSashihikiTotalNo.Name = "lblShotokuSashihikiTotalNo"
        Me.lblShotokuSashihikiTotalNo.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuSashihikiTotalNo.TabIndex = 1308
        Me.lblShotokuSashihikiTotalNo.Text = "68"
        '
        'lblShotokuToukiKojoGakuNo
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblShotokuToukiKojoGakuNo.Appearance = Appearance74
        Me.lblShotokuToukiKojoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToukiKojoGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToukiKojoGakuNo.Location = New System.Drawing.Point(245, 161)
        Me.lblShotokuToukiKojoGakuNo.Name = "lblShotokuToukiKojoGakuNo"
        Me.lblShotokuToukiKojoGakuNo.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuToukiKojoGakuNo.TabIndex = 1307
        Me.lblShotokuToukiKojoGakuNo.Text = "69"
        '
        'lblShotokuGaikokuHojinZeiNo
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblShotokuGaikokuHojinZeiNo.Appearance = Appearance73
        Me.lblShotokuGaikokuHojinZeiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuGaikokuHojinZeiNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaikokuHojinZeiNo.Location = New System.Drawing.Point(245, 111)
        Me.lblShotokuGaikokuHojinZeiNo.Name = "lblShotokuGaikokuHojinZeiNo"
        Me.lblShotokuGaikokuHojinZeiNo.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuGaikokuHojinZeiNo.TabIndex = 1306
        Me.lblShotokuGaikokuHojinZeiNo.Text = "67"
        '
        'lblShotokuToshiModoshiGakuNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShotokuToshiModoshiGakuNo.Appearance = Appearance10
        Me.lblShotokuToshiModoshiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToshiModoshiGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiModoshiGakuNo.Location = New System.Drawing.Point(245, 86)
        Me.lblShotokuToshiModoshiGakuNo.Name = "lblShotokuToshiModoshiGakuNo"
        Me.lblShotokuToshiModoshiGakuNo.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuToshiModoshiGakuNo.TabIndex = 1305
        Me.lblShotokuToshiModoshiGakuNo.Text = "66"
        '
        'lblShotokuToshiKuriireGakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShotokuToshiKuriireGakuNo.Appearance = Appearance11
        Me.lblShotokuToshiKuriireGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToshiKuriireGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiKuriireGakuNo.Location = New System.Drawing.Point(245, 61)
        Me.lblShotokuToshiKuriireGakuNo.Name = "lblShotokuToshiKuriireGakuNo"
        Me.lblShotokuToshiKuriireGakuNo.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuToshiKuriireGakuNo.TabIndex = 1304
        Me.lblShotokuToshiKuriireGakuNo.Text = "65"
        '
        'lblShotokuKasanShotokuZeiNo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblShotokuKasanShotokuZeiNo.Appearance = Appearance12
        Me.lblShotokuKasanShotokuZeiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKasanShotokuZeiNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKasanShotokuZeiNo.Location = New System.Drawing.Point(245, 36)
        Me.lblShotokuKasanShotokuZeiNo.Name = "lblShotokuKasanShotokuZeiNo"
        Me.lblShotokuKasanShotokuZeiNo.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuKasanShotokuZeiNo.TabIndex = 1303
        Me.lblShotokuKasanShotokuZeiNo.Text = "64"
        '
        'txtShotokuGaku
        '
        Me.txtShotokuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuGaku.Location = New System.Drawing.Point(278, 11)
        Me.txtShotokuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuGaku.Name = "txtShotokuGaku"
        Me.txtShotokuGaku.ReadOnly = True
        Me.txtShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuGaku.TabIndex = 0
        Me.txtShotokuGaku.Value = Nothing
        '
        'txtKampuKinyuKozaNumber
        '
        Me.txtKampuKinyuKozaNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKampuKinyuKozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuKozaNumber.HighlightText = True
        Me.txtKampuKinyuKozaNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuKozaNumber.Location = New System.Drawing.Point(625, 415)
        Me.txtKampuKinyuKozaNumber.MaxLength = 13
        Me.txtKampuKinyuKozaNumber.Name = "txtKampuKinyuKozaNumber"
        Me.txtKampuKinyuKozaNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuKozaNumber.Size = New System.Drawing.Size(110, 21)
        Me.txtKampuKinyuKozaNumber.TabIndex = 28
        Me.txtKampuKinyuKozaNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuKozaNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtTokiKakuteiGaku
        '
        Me.txtTokiKakuteiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKakuteiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiKakuteiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKakuteiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokiKakuteiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKakuteiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKakuteiGaku.Location = New System.Drawing.Point(278, 295)
        Me.txtTokiKakuteiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKakuteiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKakuteiGaku.Name = "txtTokiKakuteiGaku"
        Me.txtTokiKakuteiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKakuteiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtTokiKakuteiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokiKakuteiGaku.TabIndex = 9
        Me.txtTokiKakuteiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiKakuteiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiKakuteiGaku.Value = Nothing
        '
        'txtHojinShotokuGaku
        '
        Me.txtHojinShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinShotokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtHojinShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinShotokuGaku.Location = New System.Drawing.Point(278, 213)
        Me.txtHojinShotokuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinShotokuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinShotokuGaku.Name = "txtHojinShotokuGaku"
        Me.txtHojinShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinShotokuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtHojinShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtHojinShotokuGaku.TabIndex = 7
        Me.txtHojinShotokuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinShotokuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHojinShotokuGaku.Value = Nothing
        '
        'txtKazeiStandardZeigaku
        '
        Me.txtKazeiStandardZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiStandardZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiStandardZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardZeigaku.Location = New System.Drawing.Point(695, 37)
        Me.txtKazeiStandardZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardZeigaku.Name = "txtKazeiStandardZeigaku"
        Me.txtKazeiStandardZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardZeigaku.Size = New System.Drawing.Size(128, 21)
        Me.txtKazeiStandardZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiStandardZeigaku.TabIndex = 11
        Me.txtKazeiStandardZeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiStandardZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiStandardZeigaku.Value = Nothing
        '
        'txtKazeiStandardShitohitokuZeigaku
        '
        Me.txtKazeiStandardShitohitokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardShitohitokuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiStandardShitohitokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardShitohitokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiStandardShitohitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardShitohitokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardShitohitokuZeigaku.Location = New System.Drawing.Point(695, 11)
        Me.txtKazeiStandardShitohitokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardShitohitokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardShitohitokuZeigaku.Name = "txtKazeiStandardShitohitokuZeigaku"
        Me.txtKazeiStandardShitohitokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardShitohitokuZeigaku.Size = New System.Drawing.Size(128, 21)
        Me.txtKazeiStandardShitohitokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiStandardShitohitokuZeigaku.TabIndex = 10
        Me.txtKazeiStandardShitohitokuZeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiStandardShitohitokuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiStandardShitohitokuZeigaku.Value = Nothing
        '
        'txtShotokuKasanShotokuZei
        '
        Me.txtShotokuKasanShotokuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKasanShotokuZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuKasanShotokuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKasanShotokuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuKasanShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKasanShotokuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKasanShotokuZei.Location = New System.Drawing.Point(278, 37)
        Me.txtShotokuKasanShotokuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKasanShotokuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKasanShotokuZei.Name = "txtShotokuKasanShotokuZei"
        Me.txtShotokuKasanShotokuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKasanShotokuZei.Size = New System.Drawing.Size(128, 21)
        Me.txtShotokuKasanShotokuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuKasanShotokuZei.TabIndex = 1
        Me.txtShotokuKasanShotokuZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuKasanShotokuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuKasanShotokuZei.Value = Nothing
        '
        'btnHoujinInyou
        '
        Me.btnHoujinInyou.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHoujinInyou.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHoujinInyou.Location = New System.Drawing.Point(420, 452)
        Me.btnHoujinInyou.Name = "btnHoujinInyou"
        Me.btnHoujinInyou.Size = New System.Drawing.Size(120, 24)
        Me.btnHoujinInyou.TabIndex = 29
        Me.btnHoujinInyou.TabStop = False
        Me.btnHoujinInyou.Text = "法人税より引用"
        Me.btnHoujinInyou.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtShotokuToukiKojoGaku
        '
        Me.txtShotokuToukiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuToukiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuToukiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuToukiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuToukiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuToukiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuToukiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuToukiKojoGaku.Location = New System.Drawing.Point(278, 162)
        Me.txtShotokuToukiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuToukiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuToukiKojoGaku.Name = "txtShotokuToukiKojoGaku"
        Me.txtShotokuToukiKojoGaku.ReadOnly = True
        Me.txtShotokuToukiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuToukiKojoGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtShotokuToukiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuToukiKojoGaku.TabIndex = 6
        Me.txtShotokuToukiKojoGaku.Value = Nothing
        '
        'txtShotokuToshiKuriireGaku
        '
        Me.txtShotokuToshiKuriireGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuToshiKuriireGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuToshiKuriireGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuToshiKuriireGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuToshiKuriireGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuToshiKuriireGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuToshiKuriireGaku.Location = New System.Drawing.Point(278, 61)
        Me.txtShotokuToshiKuriireGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuToshiKuriireGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuToshiKuriireGaku.Name = "txtShotokuToshiKuriireGaku"
        Me.txtShotokuToshiKuriireGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuToshiKuriireGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtShotokuToshiKuriireGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuToshiKuriireGaku.TabIndex = 2
        Me.txtShotokuToshiKuriireGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuToshiKuriireGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuToshiKuriireGaku.Value = Nothing
        '
        'txtShotokuToshiModoshiGaku
        '
        Me.txtShotokuToshiModoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuToshiModoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuToshiModoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuToshiModoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuToshiModoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuToshiModoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuToshiModoshiGaku.Location = New System.Drawing.Point(278, 87)
        Me.txtShotokuToshiModoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuToshiModoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuToshiModoshiGaku.Name = "txtShotokuToshiModoshiGaku"
        Me.txtShotokuToshiModoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuToshiModoshiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtShotokuToshiModoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShotokuToshiModoshiGaku.TabIndex = 3
        Me.txtShotokuToshiModoshiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuToshiModoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuToshiModoshiGaku.Value = Nothing
        '
        'txtShunyuGaku
        '
        Me.txtShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShunyuGaku.Location = New System.Drawing.Point(278, 254)
        Me.txtShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuGaku.Name = "txtShunyuGaku"
        Me.txtShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtShunyuGaku.TabIndex = 8
        Me.txtShunyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShunyuGaku.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine5.Location = New System.Drawing.Point(691, 34)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(136, 1)
        Me.JalnorexLine5.TabIndex = 96
        Me.JalnorexLine5.TabStop = False
        '
        'gpbKokugaiKanrenshaKbn
        '
        Me.gpbKokugaiKanrenshaKbn.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RectangularSolid
        Me.gpbKokugaiKanrenshaKbn.Controls.Add(Me.lblKokugaiKanrenshaKbn)
        Me.gpbKokugaiKanrenshaKbn.Controls.Add(Me.optKokugaiKanrenshaKbn0)
        Me.gpbKokugaiKanrenshaKbn.Controls.Add(Me.optKokugaiKanrenshaKbn1)
        Appearance29.ForeColor = System.Drawing.Color.Blue
        Me.gpbKokugaiKanrenshaKbn.HeaderAppearance = Appearance29
        Me.gpbKokugaiKanrenshaKbn.Location = New System.Drawing.Point(4, 422)
        Me.gpbKokugaiKanrenshaKbn.Name = "gpbKokugaiKanrenshaKbn"
    End Sub

End Class
