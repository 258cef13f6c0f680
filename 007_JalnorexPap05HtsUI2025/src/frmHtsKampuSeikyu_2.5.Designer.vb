Partial Public Class frmHtsKampuSeikyu_2
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim Appearance361 As New Infragistics.Win.Appearance()
        Dim Appearance2 As New Infragistics.Win.Appearance()
        Dim Appearance36 As New Infragistics.Win.Appearance()
        Dim Appearance60 As New Infragistics.Win.Appearance()
        Dim Appearance62 As New Infragistics.Win.Appearance()

        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine43.TabIndex = 0
        Me.JalnorexLine43.TabStop = False
        '
        'btnInyo
        '
        Me.btnInyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnInyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnInyo.Location = New System.Drawing.Point(8, 952)
        Me.btnInyo.Name = "btnInyo"
        Me.btnInyo.Size = New System.Drawing.Size(96, 23)
        Me.btnInyo.TabIndex = 0
        Me.btnInyo.TabStop = False
        Me.btnInyo.Text = "別表一より引用"
        Me.btnInyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKampuKinyuYokinName
        '
        Appearance361.TextHAlignAsString = "Center"
        Appearance361.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuYokinName.Appearance = Appearance361
        Me.lblKampuKinyuYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuYokinName.Location = New System.Drawing.Point(222, 955)
        Me.lblKampuKinyuYokinName.Name = "lblKampuKinyuYokinName"
        Me.lblKampuKinyuYokinName.Size = New System.Drawing.Size(32, 16)
        Me.lblKampuKinyuYokinName.TabIndex = 0
        Me.lblKampuKinyuYokinName.Text = "預金"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(440, 879)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 110)
        Me.JalnorexLine42.TabIndex = 0
        Me.JalnorexLine42.TabStop = False
        '
        'lblKampuKinyuKozaNumber
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuKozaNumber.Appearance = Appearance2
        Me.lblKampuKinyuKozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuKozaNumber.Location = New System.Drawing.Point(278, 955)
        Me.lblKampuKinyuKozaNumber.Name = "lblKampuKinyuKozaNumber"
        Me.lblKampuKinyuKozaNumber.Size = New System.Drawing.Size(56, 16)
        Me.lblKampuKinyuKozaNumber.TabIndex = 0
        Me.lblKampuKinyuKozaNumber.Text = "口座番号"
        '
        'txtKampuKinyuKozaNumber
        '
        Me.txtKampuKinyuKozaNumber.ControlEffect = GrapeCity.Win.Input.ControlEffect.Highlight
        Me.txtKampuKinyuKozaNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuKozaNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuKozaNumber.Location = New System.Drawing.Point(335, 952)
        Me.txtKampuKinyuKozaNumber.MaxLength = 10
        Me.txtKampuKinyuKozaNumber.Name = "txtKampuKinyuKozaNumber"
        Me.txtKampuKinyuKozaNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuKozaNumber.Size = New System.Drawing.Size(72, 20)
        Me.txtKampuKinyuKozaNumber.TabIndex = 33
        Me.txtKampuKinyuKozaNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuKozaNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboKampuKinyuShitenKbn
        '
        Me.cboKampuKinyuShitenKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Highlight
        Me.cboKampuKinyuShitenKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKampuKinyuShitenKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKampuKinyuShitenKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKampuKinyuShitenKbn.Location = New System.Drawing.Point(308, 927)
        Me.cboKampuKinyuShitenKbn.MaxLength = 6
        Me.cboKampuKinyuShitenKbn.Name = "cboKampuKinyuShitenKbn"
        Me.cboKampuKinyuShitenKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKampuKinyuShitenKbn.Size = New System.Drawing.Size(72, 20)
        Me.cboKampuKinyuShitenKbn.TabIndex = 31
        Me.cboKampuKinyuShitenKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKampuKinyuShitenKbn.Value = ""
        '
        'cboKampuKinyuBankKbn
        '
        Me.cboKampuKinyuBankKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Highlight
        Me.cboKampuKinyuBankKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKampuKinyuBankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKampuKinyuBankKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKampuKinyuBankKbn.Location = New System.Drawing.Point(308, 903)
        Me.cboKampuKinyuBankKbn.MaxLength = 4
        Me.cboKampuKinyuBankKbn.Name = "cboKampuKinyuBankKbn"
        Me.cboKampuKinyuBankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKampuKinyuBankKbn.Size = New System.Drawing.Size(48, 20)
        Me.cboKampuKinyuBankKbn.TabIndex = 29
        Me.cboKampuKinyuBankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKampuKinyuBankKbn.Value = ""
        '
        'txtKampuKinyuShitenName
        '
        Me.txtKampuKinyuShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Highlight
        Me.txtKampuKinyuShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuShitenName.Location = New System.Drawing.Point(148, 927)
        Me.txtKampuKinyuShitenName.MaxLength = 20
        Me.txtKampuKinyuShitenName.Name = "txtKampuKinyuShitenName"
        Me.txtKampuKinyuShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuShitenName.Size = New System.Drawing.Size(128, 20)
        Me.txtKampuKinyuShitenName.TabIndex = 30
        Me.txtKampuKinyuShitenName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKampuKinyuBankName
        '
        Me.txtKampuKinyuBankName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Highlight
        Me.txtKampuKinyuBankName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuBankName.Location = New System.Drawing.Point(148, 903)
        Me.txtKampuKinyuBankName.MaxLength = 20
        Me.txtKampuKinyuBankName.Name = "txtKampuKinyuBankName"
        Me.txtKampuKinyuBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuBankName.Size = New System.Drawing.Size(128, 20)
        Me.txtKampuKinyuBankName.TabIndex = 28
        Me.txtKampuKinyuBankName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKampuKinyuYokin
        '
        Me.lblKampuKinyuYokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuYokin.Location = New System.Drawing.Point(128, 884)
        Me.lblKampuKinyuYokin.Name = "lblKampuKinyuYokin"
        Me.lblKampuKinyuYokin.Size = New System.Drawing.Size(264, 16)
        Me.lblKampuKinyuYokin.TabIndex = 0
        Me.lblKampuKinyuYokin.Text = "１ 銀行等の預金口座に振込みを希望する場合"
        '
        'lblKampuKinyuBank1
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuBank1.Appearance = Appearance36
        Me.lblKampuKinyuBank1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuBank1.JustifyFull = True
        Me.lblKampuKinyuBank1.Location = New System.Drawing.Point(8, 882)
        Me.lblKampuKinyuBank1.Name = "lblKampuKinyuBank1"
        Me.lblKampuKinyuBank1.Size = New System.Drawing.Size(98, 15)
        Me.lblKampuKinyuBank1.TabIndex = 0
        Me.lblKampuKinyuBank1.Text = "還付を受けよう"
        '
        'txtShinkokushoDate
        '
        Me.txtShinkokushoDate.ButtonWidth = 10
        Me.txtShinkokushoDate.Day = 0
        Me.txtShinkokushoDate.DefaultValue = New Date(CType(0, Long))
        Me.txtShinkokushoDate.Era = "令和"
        Me.txtShinkokushoDate.EraNumber = 5
        Me.txtShinkokushoDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtShinkokushoDate.EraSetting = True
        Me.txtShinkokushoDate.Location = New System.Drawing.Point(648, 854)
        Me.txtShinkokushoDate.Month = 0
        Me.txtShinkokushoDate.Name = "txtShinkokushoDate"
        Me.txtShinkokushoDate.Size = New System.Drawing.Size(112, 20)
        Me.txtShinkokushoDate.TabIndex = 27
        Me.txtShinkokushoDate.Value = New Date(CType(0, Long))
        Me.txtShinkokushoDate.Year = 0
        '
        'lblShinkokushoDate
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblShinkokushoDate.Appearance = Appearance60
        Me.lblShinkokushoDate.JustifyFull = True
        Me.lblShinkokushoDate.Location = New System.Drawing.Point(416, 856)
        Me.lblShinkokushoDate.Name = "lblShinkokushoDate"
        Me.lblShinkokushoDate.Size = New System.Drawing.Size(176, 16)
        Me.lblShinkokushoDate.TabIndex = 0
        Me.lblShinkokushoDate.Text = "確定申告書提出年月日"
        '
        'txtLimitDate
        '
        Me.txtLimitDate.ButtonWidth = 10
        Me.txtLimitDate.Day = 0
        Me.txtLimitDate.DefaultValue = New Date(CType(0, Long))
        Me.txtLimitDate.Era = "令和"
        Me.txtLimitDate.EraNumber = 5
        Me.txtLimitDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtLimitDate.EraSetting = True
        Me.txtLimitDate.Location = New System.Drawing.Point(200, 854)
        Me.txtLimitDate.Month = 0
        Me.txtLimitDate.Name = "txtLimitDate"
        Me.txtLimitDate.Size = New System.Drawing.Size(112, 20)
        Me.txtLimitDate.TabIndex = 26
        Me.txtLimitDate.Value = New Date(CType(0, Long))
        Me.txtLimitDate.Year = 0
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(112, 852)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 136)
        Me.JalnorexLine41.TabIndex = 0
        Me.JalnorexLine41.TabStop = False
        '
        'lblLimitDate
        '
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblLimitDate.Appearance = Appearance62
        Me.lblLimitDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLimitDate.JustifyFull = True
        Me.lblLimitDate.Location = New System.Drawing.Point(8, 856)
        Me.lblLimitDate.Name = "lblLimitDate"
        Me.lblLimitDate.Size = New System.Drawing.Size(98, 16)
        Me.lblLimitDate.TabIndex = 0
        Me.lblLimitDate.Text = "請求期限"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(2, 878)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine40.TabIndex = 0
        Me.JalnorexLine40.TabStop = False
        '
        'txtSashihikiHojinZeigaku
        '
        Me.txtSashihikiHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSashihikiHojinZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojinZeigaku.Location = New System.Drawing.Point(441, 806)
        Me.txtSashihikiHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiHojinZeigaku.Name = "txtSashihikiHojinZeigaku"
        Me.txtSashihikiHojinZeigaku.ReadOnly = True
        Me.txtSashihikiHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSashihikiHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinZeigaku.TabIndex = 0
        Me.txtSashihikiHojinZeigaku.TabStop = False
        Me.txtSashihikiHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiHojinZeigaku.Value = Nothing
        '
        'txtKampuKingaku
        '
        Me.txtKampuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKampuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKampuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuKingaku.Location = New System.Drawing.Point(441, 830)
        Me.txtKampuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKampuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKampuKingaku.Name = "txtKampuKingaku"
        Me.txtKampuKingaku.ReadOnly = True
        Me.txtKampuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKampuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKingaku.TabIndex = 0
        Me.txtKampuKingaku.TabStop = False
        Me.txtKampuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKampuKingaku.Value = Nothing
        '
        'txtKiKampuZeigaku
        '
        Me.txtKiKampuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKiKampuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKiKampuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKampuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKampuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKiKampuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKampuZeigaku.Location = New System.Drawing.Point(441, 782)
        Me.txtKiKampuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKiKampuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKiKampuZeigaku.Name = "txtKiKampuZeigaku"
        Me.txtKiKampuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKiKampuZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKiKampuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKampuZeigaku.TabIndex = 25
        Me.txtKiKampuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKiKampuZeigaku.Value = Nothing
        '
        'txtHojinZeigaku
        '
        Me.txtHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHojinZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeigaku.Location = New System.Drawing.Point(441, 758)
        Me.txtHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeigaku.Name = "txtHojinZeigaku"
        Me.txtHojinZeigaku.ReadOnly = True
        Me.txtHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeigaku.TabIndex = 0
        Me.txtHojinZeigaku.TabStop = False
        Me.txtHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeigaku.Value = Nothing
        '
        'txtLeaseTorimodoshiZeigaku
        '
        Me.txtLeaseTorimodoshiZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLeaseTorimodoshiZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtLeaseTorimodoshiZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtLeaseTorimodoshiZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtLeaseTorimodoshiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLeaseTorimodoshiZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtLeaseTorimodoshiZeigaku.Location = New System.Drawing.Point(441, 734)
        Me.txtLeaseTorimodoshiZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtLeaseTorimodoshiZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtLeaseTorimodoshiZeigaku.Name = "txtLeaseTorimodoshiZeigaku"
        Me.txtLeaseTorimodoshiZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtLeaseTorimodoshiZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtLeaseTorimodoshiZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtLeaseTorimodoshiZeigaku.TabIndex = 24
        Me.txtLeaseTorimodoshiZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtLeaseTorimodoshiZeigaku.Value = Nothing
        '
        'txtTochiJotoZeigaku
        '
        Me.txtTochiJotoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTochiJotoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTochiJotoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTochiJotoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZeigaku.Location = New System.Drawing.Point(441, 710)
        Me.txtTochiJotoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTochiJotoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTochiJotoZeigaku.Name = "txtTochiJotoZeigaku"
        Me.txtTochiJotoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTochiJotoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTochiJotoZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZeigaku.TabIndex = 23
        Me.txtTochiJotoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTochiJotoZeigaku.Value = Nothing
        '
        'txtKakuteiHojinZeigaku
        '
        Me.txtKakuteiHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKakuteiHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiHojinZeigaku.Location = New System.Drawing.Point(441, 602)
        Me.txtKakuteiHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiHojinZeigaku.Name = "txtKakuteiHojinZeigaku"
        Me.txtKakuteiHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuteiHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKakuteiHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiHojinZeigaku.TabIndex = 19
        Me.txtKakuteiHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKakuteiHojinZeigaku.Value = Nothing
        '
        'txtKasoKeiriKojoZeigaku
        '
        Me.txtKasoKeiriKojoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoKeiriKojoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKasoKeiriKojoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriKojoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojoZeigaku.Location = New System.Drawing.Point(441, 632)
        Me.txtKasoKeiriKojoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriKojoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriKojoZeigaku.Name = "txtKasoKeiriKojoZeigaku"
        Me.txtKasoKeiriKojoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasoKeiriKojoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKasoKeiriKojoZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojoZeigaku.TabIndex = 20
        Me.txtKasoKeiriKojoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasoKeiriKojoZeigaku.Value = Nothing
        '
        'txtKojoZeigaku
        '
        Me.txtKojoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoZeigaku.Location = New System.Drawing.Point(441, 661)
        Me.txtKojoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoZeigaku.Name = "txtKojoZeigaku"

    End Sub

End Class
