Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06x04x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlRight.Controls.Add(Me.YenLabel1)
        Me.pnlRight.Controls.Add(Me.lblShutaruTokubetsuku2)
        Me.pnlRight.Controls.Add(Me.lblShutaruTokubetsuku1)
        Me.pnlRight.Controls.Add(Me.lblTokubetsukuNomi)
        Me.pnlRight.Controls.Add(Me.JalnorexLine41)
        Me.pnlRight.Controls.Add(Me.lblZeigakuCalc2)
        Me.pnlRight.Controls.Add(Me.lblZeigakuCalc1)
        Me.pnlRight.Controls.Add(Me.CountLabel)
        Me.pnlRight.Controls.Add(Me.JalnorexLine40)
        Me.pnlRight.Controls.Add(Me.lblTsukisu)
        Me.pnlRight.Controls.Add(Me.lblZeiritsu)
        Me.pnlRight.Controls.Add(Me.CategoryLabel)
        Me.pnlRight.Controls.Add(Me.lblKintoWarigakuCalc)
        Me.pnlRight.Controls.Add(Me.txtOldTsuki)
        Me.pnlRight.Controls.Add(Me.lblOldTsuki)
        Me.pnlRight.Controls.Add(Me.txtJuJimushoKasho)
        Me.pnlRight.Controls.Add(Me.lblJuAddress)
        Me.pnlRight.Controls.Add(Me.LevelRadioButton3)
        Me.pnlRight.Controls.Add(Me.LevelRadioButton2)
        Me.pnlRight.Controls.Add(Me.LevelRadioButton1)
        Me.pnlRight.Controls.Add(Me.txtJuAddress)
        Me.pnlRight.Controls.Add(Me.lblKuikinaiJimusho1)
        Me.pnlRight.Controls.Add(Me.lblHaishi)
        Me.pnlRight.Controls.Add(Me.lblSecchi)
        Me.pnlRight.Controls.Add(Me.TransferCategoryLabel)
        Me.pnlRight.Controls.Add(Me.JalnorexLine31)
        Me.pnlRight.Controls.Add(Me.lblOld)
        Me.pnlRight.Controls.Add(Me.JalnorexLine42)
        Me.pnlRight.Controls.Add(Me.JalnorexLine37)
        Me.pnlRight.Controls.Add(Me.JalnorexLine36)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuUnderTsukiUp)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuOverTsukiUp)
        Me.pnlRight.Controls.Add(Me.JalnorexLine33)
        Me.pnlRight.Controls.Add(Me.JalnorexLine30)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.JalnorexLine25)
        Me.pnlRight.Controls.Add(Me.JalnorexLine24)
        Me.pnlRight.Controls.Add(Me.JalnorexLine22)
        Me.pnlRight.Controls.Add(Me.lblJuJimushoKasho)
        Me.pnlRight.Controls.Add(Me.lblJimushoIdo)
        Me.pnlRight.Controls.Add(Me.txtJuName)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.JalnorexLine66)
        Me.pnlRight.Controls.Add(Me.JalnorexLine67)
        Me.pnlRight.Controls.Add(Me.JalnorexLine68)
        Me.pnlRight.Controls.Add(Me.JalnorexLine80)
        Me.pnlRight.Location = New System.Drawing.Point(401, -2)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(402, 1071)
        Me.pnlRight.TabIndex = 2
        Me.pnlRight.TabStop = True
        '
        'txtOldDate
        '
        Me.txtOldDate.ButtonWidth = 14
        Me.txtOldDate.CmbNumWidth = 22
        Me.txtOldDate.Day = 0
        Me.txtOldDate.DefaultValue = New Date(CType(0, Long))
        Me.txtOldDate.Era = "令和"
        Me.txtOldDate.EraNumber = 5
        Me.txtOldDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtOldDate.EraSetting = True
        Me.txtOldDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldDate.Location = New System.Drawing.Point(49, 287)
        Me.txtOldDate.Month = 0
        Me.txtOldDate.Name = "txtOldDate"
        Me.txtOldDate.Size = New System.Drawing.Size(121, 24)
        Me.txtOldDate.TabIndex = 14
        Me.txtOldDate.Value = New Date(CType(0, Long))
        Me.txtOldDate.Year = 0
        '
        'txtHaishiDate
        '
        Me.txtHaishiDate.ButtonWidth = 14
        Me.txtHaishiDate.CmbNumWidth = 22
        Me.txtHaishiDate.Day = 0
        Me.txtHaishiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtHaishiDate.Era = "令和"
        Me.txtHaishiDate.EraNumber = 5
        Me.txtHaishiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtHaishiDate.EraSetting = True
        Me.txtHaishiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaishiDate.Location = New System.Drawing.Point(49, 237)
        Me.txtHaishiDate.Month = 0
        Me.txtHaishiDate.Name = "txtHaishiDate"
        Me.txtHaishiDate.Size = New System.Drawing.Size(121, 24)
        Me.txtHaishiDate.TabIndex = 11
        Me.txtHaishiDate.Value = New Date(CType(0, Long))
        Me.txtHaishiDate.Year = 0
        '
        'txtSecchiDate
        '
        Me.txtSecchiDate.ButtonWidth = 14
        Me.txtSecchiDate.CmbNumWidth = 22
        Me.txtSecchiDate.Day = 0
        Me.txtSecchiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtSecchiDate.Era = "令和"
        Me.txtSecchiDate.EraNumber = 5
        Me.txtSecchiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtSecchiDate.EraSetting = True
        Me.txtSecchiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSecchiDate.Location = New System.Drawing.Point(49, 185)
        Me.txtSecchiDate.Month = 0
        Me.txtSecchiDate.Name = "txtSecchiDate"
        Me.txtSecchiDate.Size = New System.Drawing.Size(121, 24)
        Me.txtSecchiDate.TabIndex = 8
        Me.txtSecchiDate.Value = New Date(CType(0, Long))
        Me.txtSecchiDate.Year = 0
        '
        'lblJuName
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblJuName.Appearance = Appearance68
        Me.lblJuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJuName.JustifyFull = True
        Me.lblJuName.Location = New System.Drawing.Point(106, 5)
        Me.lblJuName.Name = "lblJuName"
        Me.lblJuName.Size = New System.Drawing.Size(56, 12)
        Me.lblJuName.TabIndex = 297
        Me.lblJuName.Text = "名称"
        '
        'txtBiko
        '
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko.HighlightText = True
        Me.txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtBiko.IsScaleChanging = False
        Me.txtBiko.Location = New System.Drawing.Point(51, 1019)
        Me.txtBiko.MaxLength = 40
        Me.txtBiko.MaxRow = 2
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko.Size = New System.Drawing.Size(328, 42)
        Me.txtBiko.TabIndex = 59
        Me.txtBiko.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHaishiAddress
        '
        Me.txtHaishiAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaishiAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHaishiAddress.HighlightText = True
        Me.txtHaishiAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHaishiAddress.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtHaishiAddress.IsScaleChanging = False
        Me.txtHaishiAddress.Location = New System.Drawing.Point(266, 228)
        Me.txtHaishiAddress.MaxLength = 16
        Me.txtHaishiAddress.MaxRow = 2
        Me.txtHaishiAddress.Name = "txtHaishiAddress"
        Me.txtHaishiAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHaishiAddress.Size = New System.Drawing.Size(132, 42)
        Me.txtHaishiAddress.TabIndex = 13
        Me.txtHaishiAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtOldAddress
        '
        Me.txtOldAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOldAddress.HighlightText = True
        Me.txtOldAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOldAddress.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtOldAddress.IsScaleChanging = False
        Me.txtOldAddress.Location = New System.Drawing.Point(266, 283)
        Me.txtOldAddress.MaxLength = 16
        Me.txtOldAddress.MaxRow = 2
        Me.txtOldAddress.Name = "txtOldAddress"
        Me.txtOldAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtOldAddress.Size = New System.Drawing.Size(132, 42)
        Me.txtOldAddress.TabIndex = 17
        Me.txtOldAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtSecchiAddress
        '
        Me.txtSecchiAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSecchiAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecchiAddress.HighlightText = True
        Me.txtSecchiAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSecchiAddress.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtSecchiAddress.IsScaleChanging = False
        Me.txtSecchiAddress.Location = New System.Drawing.Point(266, 173)
        Me.txtSecchiAddress.MaxLength = 16
        Me.txtSecchiAddress.MaxRow = 2
        Me.txtSecchiAddress.Name = "txtSecchiAddress"
        Me.txtSecchiAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSecchiAddress.Size = New System.Drawing.Size(132, 42)
        Me.txtSecchiAddress.TabIndex = 10
        Me.txtSecchiAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtOldName
        '
        Me.txtOldName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOldName.HighlightText = True
        Me.txtOldName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOldName.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtOldName.IsScaleChanging = False
        Me.txtOldName.Location = New System.Drawing.Point(177, 283)
        Me.txtOldName.MaxLength = 10
        Me.txtOldName.MaxRow = 2
        Me.txtOldName.Name = "txtOldName"
        Me.txtOldName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtOldName.Size = New System.Drawing.Size(84, 42)
        Me.txtOldName.TabIndex = 16
        Me.txtOldName.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHaishiName
        '
        Me.txtHaishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaishiName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHaishiName.HighlightText = True
        Me.txtHaishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHaishiName.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtHaishiName.IsScaleChanging = False
        Me.txtHaishiName.Location = New System.Drawing.Point(177, 228)
        Me.txtHaishiName.MaxLength = 10
        Me.txtHaishiName.MaxRow = 2
        Me.txtHaishiName.Name = "txtHaishiName"
        Me.txtHaishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHaishiName.Size = New System.Drawing.Size(84, 42)
        Me.txtHaishiName.TabIndex = 12
        Me.txtHaishiName.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtSecchiName
        '
        Me.txtSecchiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSecchiName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecchiName.HighlightText = True
        Me.txtSecchiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSecchiName.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtSecchiName.IsScaleChanging = False
        Me.txtSecchiName.Location = New System.Drawing.Point(177, 173)
        Me.txtSecchiName.MaxLength = 10
        Me.txtSecchiName.MaxRow = 2
        Me.txtSecchiName.Name = "txtSecchiName"
        Me.txtSecchiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSecchiName.Size = New System.Drawing.Size(84, 42)
        Me.txtSecchiName.TabIndex = 9
        Me.txtSecchiName.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtJuAddressSub
        '
        Me.txtJuAddressSub.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJuAddressSub.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJuAddressSub.HighlightText = True
        Me.txtJuAddressSub.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJuAddressSub.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtJuAddressSub.IsScaleChanging = False
        Me.txtJuAddressSub.Location = New System.Drawing.Point(312, 36)
        Me.txtJuAddressSub.MaxLength = 10
        Me.txtJuAddressSub.MaxRow = 3
        Me.txtJuAddressSub.Name = "txtJuAddressSub"
        Me.txtJuAddressSub.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtJuAddressSub.Size = New System.Drawing.Size(86, 54)
        Me.txtJuAddressSub.TabIndex = 7
        Me.txtJuAddressSub.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKintowariGaku
        '
        Me.txtKintowariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtKintowariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKintowariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintowariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariGaku.Location = New System.Drawing.Point(300, 977)
        Me.txtKintowariGaku.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtKintowariGaku.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtKintowariGaku.Name = "txtKintowariGaku"
        Me.txtKintowariGaku.ReadOnly = True
        Me.txtKintowariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintowariGaku.Size = New System.Drawing.Size(97, 24)
        Me.txtKintowariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKintowariGaku.TabIndex = 0
        Me.txtKintowariGaku.TabStop = False
        Me.txtKintowariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKintowariGaku.Value = Nothing
        '
        'txtOtherSpecialUnderCalcDown
        '
        Me.txtOtherSpecialUnderCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialUnderCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtOtherSpecialUnderCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherSpecialUnderCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderCalcDown.Location = New System.Drawing.Point(300, 933)
        Me.txtOtherSpecialUnderCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherSpecialUnderCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherSpecialUnderCalcDown.Name = "txtOtherSpecialUnderCalcDown"
        Me.txtOtherSpecialUnderCalcDown.ReadOnly = True
        Me.txtOtherSpecialUnderCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSpecialUnderCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherSpecialUnderCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherSpecialUnderCalcDown.TabIndex = 58
        Me.txtOtherSpecialUnderCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherSpecialUnderCalcDown.Value = Nothing
        '
        'txtOtherSpecialUnderCalcUp
        '
        Me.txtOtherSpecialUnderCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialUnderCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtOtherSpecialUnderCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherSpecialUnderCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderCalcUp.Location = New System.Drawing.Point(300, 889)
        Me.txtOtherSpecialUnderCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherSpecialUnderCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherSpecialUnderCalcUp.Name = "txtOtherSpecialUnderCalcUp"
        Me.txtOtherSpecialUnderCalcUp.ReadOnly = True
        Me.txtOtherSpecialUnderCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSpecialUnderCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherSpecialUnderCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherSpecialUnderCalcUp.TabIndex = 55
        Me.txtOtherSpecialUnderCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherSpecialUnderCalcUp.Value = Nothing
        '
        'txtOtherSpecialOverCalcDown
        '
        Me.txtOtherSpecialOverCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialOverCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtOtherSpecialOverCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherSpecialOverCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverCalcDown.Location = New System.Drawing.Point(300, 845)
        Me.txtOtherSpecialOverCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherSpecialOverCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherSpecialOverCalcDown.Name = "txtOtherSpecialOverCalcDown"
        Me.txtOtherSpecialOverCalcDown.ReadOnly = True
        Me.txtOtherSpecialOverCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSpecialOverCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherSpecialOverCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherSpecialOverCalcDown.TabIndex = 51
        Me.txtOtherSpecialOverCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherSpecialOverCalcDown.Value = Nothing
        '
        'txtOtherSpecialOverCalcUp
        '
        Me.txtOtherSpecialOverCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialOverCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtOtherSpecialOverCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherSpecialOverCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverCalcUp.Location = New System.Drawing.Point(300, 801)
        Me.txtOtherSpecialOverCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherSpecialOverCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherSpecialOverCalcUp.Name = "txtOtherSpecialOverCalcUp"
        Me.txtOtherSpecialOverCalcUp.ReadOnly = True
        Me.txtOtherSpecialOverCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSpecialOverCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherSpecialOverCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherSpecialOverCalcUp.TabIndex = 48
        Me.txtOtherSpecialOverCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherSpecialOverCalcUp.Value = Nothing
        '
        'txtOtherDofukenCalc
        '
        Me.txtOtherDofukenCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherDofukenCalc.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherDofukenCalc.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtOtherDofukenCalc.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherDofukenCalc.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherDofukenCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherDofukenCalc.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherDofukenCalc.Location = New System.Drawing.Point(300, 757)
        Me.txtOtherDofukenCalc.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherDofukenCalc.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherDofukenCalc.Name = "txtOtherDofukenCalc"
        Me.txtOtherDofukenCalc.ReadOnly = True
        Me.txtOtherDofukenCalc.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherDofukenCalc.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherDofukenCalc.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtOtherDofukenCalc.TabIndex = 44
        Me.txtOtherDofukenCalc.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherDofukenCalc.Value = Nothing
        '
        'txtSpecialJuUnderCalcDown
        '
        Me.txtSpecialJuUnderCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuUnderCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialJuUnderCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtSpecialJuUnderCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderCalcDown.Location = New System.Drawing.Point(300, 713)
        Me.txtSpecialJuUnderCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialJuUnderCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialJuUnderCalcDown.Name = "txtSpecialJuUnderCalcDown"
        Me.txtSpecialJuUnderCalcDown.ReadOnly = True
        Me.txtSpecialJuUnderCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuUnderCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialJuUnderCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtSpecialJuUnderCalcDown.TabIndex = 41
        Me.txtSpecialJuUnderCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialJuUnderCalcDown.Value = Nothing
        '
        'txtSpecialJuUnderCalcUp
        '
        Me.txtSpecialJuUnderCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuUnderCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialJuUnderCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtSpecialJuUnderCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderCalcUp.Location = New System.Drawing.Point(300, 669)
        Me.txtSpecialJuUnderCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialJuUnderCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialJuUnderCalcUp.Name = "txtSpecialJuUnderCalcUp"
        Me.txtSpecialJuUnderCalcUp.ReadOnly = True
        Me.txtSpecialJuUnderCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuUnderCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialJuUnderCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
    End Sub

End Class
End Namespace
