Partial Class frmHtsSaigaiKampuSeikyu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsSaigaiKampuSeikyu))
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlZeihoOld.Controls.Add(Me.lblZeihoOld1)
        Me.pnlZeihoOld.Location = New System.Drawing.Point(2, 349)
        Me.pnlZeihoOld.Name = "pnlZeihoOld"
        Me.pnlZeihoOld.Size = New System.Drawing.Size(806, 54)
        Me.pnlZeihoOld.TabIndex = 2414
        Me.pnlZeihoOld.Visible = False
        '
        'lblZeihoOld3
        '
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblZeihoOld3.Appearance = Appearance112
        Me.lblZeihoOld3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeihoOld3.Location = New System.Drawing.Point(7, 38)
        Me.lblZeihoOld3.Name = "lblZeihoOld3"
        Me.lblZeihoOld3.Size = New System.Drawing.Size(792, 16)
        Me.lblZeihoOld3.TabIndex = 3
        Me.lblZeihoOld3.Text = "記"
        '
        'lblZeihoOld2
        '
        Appearance96.TextHAlignAsString = "Left"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblZeihoOld2.Appearance = Appearance96
        Me.lblZeihoOld2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeihoOld2.Location = New System.Drawing.Point(46, 20)
        Me.lblZeihoOld2.Name = "lblZeihoOld2"
        Me.lblZeihoOld2.Size = New System.Drawing.Size(715, 18)
        Me.lblZeihoOld2.TabIndex = 2
        Me.lblZeihoOld2.Text = "失の繰戻しによる法人税額の還付を請求します。"
        '
        'lblZeihoOld1
        '
        Appearance97.TextHAlignAsString = "Left"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblZeihoOld1.Appearance = Appearance97
        Me.lblZeihoOld1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeihoOld1.Location = New System.Drawing.Point(46, 2)
        Me.lblZeihoOld1.Name = "lblZeihoOld1"
        Me.lblZeihoOld1.Size = New System.Drawing.Size(715, 18)
        Me.lblZeihoOld1.TabIndex = 1
        Me.lblZeihoOld1.Text = "　所得税法等の一部を改正する法律（令和２年法律第８号）による改正前の法人税法第80条の規定に基づき下記のとおり災害損"
        '
        'txtSaigaiShosai
        '
        Me.txtSaigaiShosai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiShosai.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSaigaiShosai.HighlightText = True
        Me.txtSaigaiShosai.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSaigaiShosai.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtSaigaiShosai.IsScaleChanging = False
        Me.txtSaigaiShosai.Location = New System.Drawing.Point(502, 467)
        Me.txtSaigaiShosai.MaxLength = 40
        Me.txtSaigaiShosai.MaxRow = 2
        Me.txtSaigaiShosai.Name = "txtSaigaiShosai"
        Me.txtSaigaiShosai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSaigaiShosai.Size = New System.Drawing.Size(260, 32)
        Me.txtSaigaiShosai.TabIndex = 14
        Me.txtSaigaiShosai.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'lblSaigaiShosai
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblSaigaiShosai.Appearance = Appearance98
        Me.lblSaigaiShosai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShosai.JustifyFull = True
        Me.lblSaigaiShosai.Location = New System.Drawing.Point(364, 473)
        Me.lblSaigaiShosai.Name = "lblSaigaiShosai"
        Me.lblSaigaiShosai.Size = New System.Drawing.Size(90, 21)
        Me.lblSaigaiShosai.TabIndex = 125
        Me.lblSaigaiShosai.Text = "災害の詳細"
        '
        'lblSaigaiDate
        '
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblSaigaiDate.Appearance = Appearance99
        Me.lblSaigaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiDate.JustifyFull = True
        Me.lblSaigaiDate.Location = New System.Drawing.Point(18, 473)
        Me.lblSaigaiDate.Name = "lblSaigaiDate"
        Me.lblSaigaiDate.Size = New System.Drawing.Size(145, 21)
        Me.lblSaigaiDate.TabIndex = 124
        Me.lblSaigaiDate.Text = "災害のあった日"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(360, 458)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine2.TabIndex = 123
        Me.JalnorexLine2.TabStop = False
        '
        'txtSaigaiDate
        '
        Me.txtSaigaiDate.ButtonWidth = 10
        Me.txtSaigaiDate.Day = 0
        Me.txtSaigaiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtSaigaiDate.Era = "令和"
        Me.txtSaigaiDate.EraNumber = 5
        Me.txtSaigaiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtSaigaiDate.EraSetting = True
        Me.txtSaigaiDate.Location = New System.Drawing.Point(217, 473)
        Me.txtSaigaiDate.Month = 0
        Me.txtSaigaiDate.Name = "txtSaigaiDate"
        Me.txtSaigaiDate.Size = New System.Drawing.Size(112, 20)
        Me.txtSaigaiDate.TabIndex = 13
        Me.txtSaigaiDate.Value = New Date(CType(0, Long))
        Me.txtSaigaiDate.Year = 0
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(2, 507)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine1.TabIndex = 121
        Me.JalnorexLine1.TabStop = False
        '
        'txtHojinZeigaku
        '
        Me.txtHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeigaku.Location = New System.Drawing.Point(441, 844)
        Me.txtHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeigaku.Name = "txtHojinZeigaku"
        Me.txtHojinZeigaku.ReadOnly = True
        Me.txtHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeigaku.TabIndex = 24
        Me.txtHojinZeigaku.TabStop = False
        Me.txtHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinZeigaku.Value = Nothing
        '
        'txtKampuKingaku
        '
        Me.txtKampuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKampuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKampuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuKingaku.Location = New System.Drawing.Point(441, 916)
        Me.txtKampuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKampuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKampuKingaku.Name = "txtKampuKingaku"
        Me.txtKampuKingaku.ReadOnly = True
        Me.txtKampuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKampuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKampuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKingaku.TabIndex = 25
        Me.txtKampuKingaku.TabStop = False
        Me.txtKampuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKampuKingaku.Value = Nothing
        '
        'txtSashihikiHojinZeigaku
        '
        Me.txtSashihikiHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiHojinZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojinZeigaku.Location = New System.Drawing.Point(441, 892)
        Me.txtSashihikiHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiHojinZeigaku.Name = "txtSashihikiHojinZeigaku"
        Me.txtSashihikiHojinZeigaku.ReadOnly = True
        Me.txtSashihikiHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtSashihikiHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSashihikiHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinZeigaku.TabIndex = 25
        Me.txtSashihikiHojinZeigaku.TabStop = False
        Me.txtSashihikiHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSashihikiHojinZeigaku.Value = Nothing
        '
        'txtSashihikiShotokuKingaku
        '
        Me.txtSashihikiShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiShotokuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiShotokuKingaku.Location = New System.Drawing.Point(441, 676)
        Me.txtSashihikiShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiShotokuKingaku.Name = "txtSashihikiShotokuKingaku"
        Me.txtSashihikiShotokuKingaku.ReadOnly = True
        Me.txtSashihikiShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtSashihikiShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSashihikiShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiShotokuKingaku.TabIndex = 18
        Me.txtSashihikiShotokuKingaku.TabStop = False
        Me.txtSashihikiShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSashihikiShotokuKingaku.Value = Nothing
        '
        'txtZeimushoName
        '
        Me.txtZeimushoName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Lowered
        Me.txtZeimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimushoName.Location = New System.Drawing.Point(40, 264)
        Me.txtZeimushoName.MaxLength = 20
        Me.txtZeimushoName.Name = "txtZeimushoName"
        Me.txtZeimushoName.ReadOnly = True
        Me.txtZeimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtZeimushoName.Size = New System.Drawing.Size(168, 20)
        Me.txtZeimushoName.TabIndex = 0
        Me.txtZeimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.General
        Me.txtZeimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtKampuJigyoNendoFrom
        '
        Me.txtKampuJigyoNendoFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuJigyoNendoFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuJigyoNendoFrom.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKampuJigyoNendoFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuJigyoNendoFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKampuJigyoNendoFrom.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKampuJigyoNendoFrom.DropDownCalendar.UseHeaderFormat = True
        Me.txtKampuJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuJigyoNendoFrom.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKampuJigyoNendoFrom.Location = New System.Drawing.Point(667, 408)
        Me.txtKampuJigyoNendoFrom.Name = "txtKampuJigyoNendoFrom"
        Me.txtKampuJigyoNendoFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKampuJigyoNendoFrom.ReadOnly = True
        Me.txtKampuJigyoNendoFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKampuJigyoNendoFrom.Size = New System.Drawing.Size(112, 21)
        Me.txtKampuJigyoNendoFrom.TabIndex = 13
        Me.txtKampuJigyoNendoFrom.TabStop = False
        Me.txtKampuJigyoNendoFrom.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKampuJigyoNendoFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKampuJigyoNendoFrom.Value = Nothing
        '
        'txtKampuJigyoNendoTo
        '
        Me.txtKampuJigyoNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuJigyoNendoTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuJigyoNendoTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKampuJigyoNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuJigyoNendoTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKampuJigyoNendoTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKampuJigyoNendoTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtKampuJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuJigyoNendoTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKampuJigyoNendoTo.Location = New System.Drawing.Point(667, 432)
        Me.txtKampuJigyoNendoTo.Name = "txtKampuJigyoNendoTo"
        Me.txtKampuJigyoNendoTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKampuJigyoNendoTo.ReadOnly = True
        Me.txtKampuJigyoNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKampuJigyoNendoTo.Size = New System.Drawing.Size(112, 21)
        Me.txtKampuJigyoNendoTo.TabIndex = 13
        Me.txtKampuJigyoNendoTo.TabStop = False
        Me.txtKampuJigyoNendoTo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKampuJigyoNendoTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKampuJigyoNendoTo.Value = Nothing
        '
        'txtShinkokushoKbn
        '
        Me.txtShinkokushoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokushoKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokushoKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokushoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShinkokushoKbn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtShinkokushoKbn.Location = New System.Drawing.Point(337, 420)
        Me.txtShinkokushoKbn.MaxLength = 8
        Me.txtShinkokushoKbn.Name = "txtShinkokushoKbn"
        Me.txtShinkokushoKbn.ReadOnly = True
        Me.txtShinkokushoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtShinkokushoKbn.Size = New System.Drawing.Size(58, 21)
        Me.txtShinkokushoKbn.TabIndex = 13
        Me.txtShinkokushoKbn.TabStop = False
        Me.txtShinkokushoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShinkokushoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtSaigaiKessonKingaku
        '
        Me.txtSaigaiKessonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKessonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaigaiKessonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSaigaiKessonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKessonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSaigaiKessonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiKessonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSaigaiKessonKingaku.Location = New System.Drawing.Point(441, 544)
        Me.txtSaigaiKessonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaigaiKessonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaigaiKessonKingaku.Name = "txtSaigaiKessonKingaku"
        Me.txtSaigaiKessonKingaku.ReadOnly = True
        Me.txtSaigaiKessonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtSaigaiKessonKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSaigaiKessonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKessonKingaku.TabIndex = 14
        Me.txtSaigaiKessonKingaku.TabStop = False
        Me.txtSaigaiKessonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSaigaiKessonKingaku.Value = Nothing
        '
        'txtSaigaiKessonNendoTo
        '
        Me.txtSaigaiKessonNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKessonNendoTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKessonNendoTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtSaigaiKessonNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKessonNendoTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtSaigaiKessonNendoTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtSaigaiKessonNendoTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtSaigaiKessonNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiKessonNendoTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtSaigaiKessonNendoTo.Location = New System.Drawing.Point(214, 432)
        Me.txtSaigaiKessonNendoTo.Name = "txtSaigaiKessonNendoTo"
        Me.txtSaigaiKessonNendoTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSaigaiKessonNendoTo.ReadOnly = True
        Me.txtSaigaiKessonNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtSaigaiKessonNendoTo.Size = New System.Drawing.Size(112, 21)
        Me.txtSaigaiKessonNendoTo.TabIndex = 13
        Me.txtSaigaiKessonNendoTo.TabStop = False
        Me.txtSaigaiKessonNendoTo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSaigaiKessonNendoTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSaigaiKessonNendoTo.Value = Nothing
        '
        'txtSaigaiKessonNendoFrom
        '
        Me.txtSaigaiKessonNendoFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKessonNendoFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKessonNendoFrom.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtSaigaiKessonNendoFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKessonNendoFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtSaigaiKessonNendoFrom.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtSaigaiKessonNendoFrom.DropDownCalendar.UseHeaderFormat = True
        Me.txtSaigaiKessonNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiKessonNendoFrom.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtSaigaiKessonNendoFrom.Location = New System.Drawing.Point(214, 408)
        Me.txtSaigaiKessonNendoFrom.Name = "txtSaigaiKessonNendoFrom"
        Me.txtSaigaiKessonNendoFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSaigaiKessonNendoFrom.ReadOnly = True
        Me.txtSaigaiKessonNendoFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtSaigaiKessonNendoFrom.Size = New System.Drawing.Size(112, 21)
        Me.txtSaigaiKessonNendoFrom.TabIndex = 13
        Me.txtSaigaiKessonNendoFrom.TabStop = False
        Me.txtSaigaiKessonNendoFrom.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSaigaiKessonNendoFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSaigaiKessonNendoFrom.Value = Nothing
        '
        'btnDaihyoshaAddressFromZip
        '
        Appearance100.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Appearance100.ImageBackground = CType(resources.GetObject("Appearance11.ImageBackground"), System.Drawing.Image)
        Appearance100.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance100.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnDaihyoshaAddressFromZip.Appearance = Appearance100
        Me.btnDaihyoshaAddressFromZip.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDaihyoshaAddressFromZip.Enabled = False
        Me.btnDaihyoshaAddressFromZip.Location = New System.Drawing.Point(568, 236)
        Me.btnDaihyoshaAddressFromZip.Name = "btnDaihyoshaAddressFromZip"
        Me.btnDaihyoshaAddressFromZip.Size = New System.Drawing.Size(32, 24)
        Me.btnDaihyoshaAddressFromZip.TabIndex = 10
        Me.btnDaihyoshaAddressFromZip.TabStop = False
        Me.btnDaihyoshaAddressFromZip.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnNozeichiAddressFromZip
        '
        Appearance101.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Appearance101.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance101.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance101.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnNozeichiAddressFromZip.Appearance = Appearance101
        Me.btnNozeichiAddressFromZip.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnNozeichiAddressFromZip.Enabled = False
        Me.btnNozeichiAddressFromZip.Location = New System.Drawing.Point(568, 3)
        Me.btnNozeichiAddressFromZip.Name = "btnNozeichiAddressFromZip"
        Me.btnNozeichiAddressFromZip.Size = New System.Drawing.Size(32, 24)
        Me.btnNozeichiAddressFromZip.TabIndex = 2
        Me.btnNozeichiAddressFromZip.TabStop = False
        Me.btnNozeichiAddressFromZip.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtKurimodoshiSaigaiKessonKingaku
        '
        Me.txtKurimodoshiSaigaiKessonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKurimodoshiSaigaiKessonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurimodoshiSaigaiKessonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKurimodoshiSaigaiKessonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiSaigaiKessonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKurimodoshiSaigaiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiSaigaiKessonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiSaigaiKessonKingaku.Location = New System.Drawing.Point(441, 585)
        Me.txtKurimodoshiSaigaiKessonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurimodoshiSaigaiKessonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurimodoshiSaigaiKessonKingaku.Name = "txtKurimodoshiSaigaiKessonKingaku"
        Me.txtKurimodoshiSaigaiKessonKingaku.ReadOnly = True
        Me.txtKurimodoshiSaigaiKessonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKurimodoshiSaigaiKessonKingaku.Size = New System.Drawing.Size(126, 22)
        Me.txtKurimodoshiSaigaiKessonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKurimodoshiSaigaiKessonKingaku.TabIndex = 15
        Me.txtKurimodoshiSaigaiKessonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKurimodoshiSaigaiKessonKingaku.Value = Nothing
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(521, 2)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'lblKampuKinyuBank3
        '
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuBank3.Appearance = Appearance102
        Me.lblKampuKinyuBank3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuBank3.Location = New System.Drawing.Point(8, 1018)
        Me.lblKampuKinyuBank3.Name = "lblKampuKinyuBank3"
        Me.lblKampuKinyuBank3.Size = New System.Drawing.Size(97, 15)
        Me.lblKampuKinyuBank3.TabIndex = 107
        Me.lblKampuKinyuBank3.Text = "等"
        '
        'lblKampuKinyuBank2
        '
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuBank2.Appearance = Appearance111
    End Sub

End Class
