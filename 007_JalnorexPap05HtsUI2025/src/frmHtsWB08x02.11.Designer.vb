Partial Class frmHtsWB08x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim lblNo16_Kbn_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNo17_Kbn_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblNo16_Kbn
        '
        lblNo16_Kbn_Appearance.BackColor = System.Drawing.Color.White
        Me.lblNo16_Kbn.Appearance = lblNo16_Kbn_Appearance
        Me.lblNo16_Kbn.Location = New System.Drawing.Point(170, 588)
        Me.lblNo16_Kbn.Name = "lblNo16_Kbn"
        Me.lblNo16_Kbn.Size = New System.Drawing.Size(78, 14)
        Me.lblNo16_Kbn.TabIndex = 0
        '
        'lblNo17_Kbn
        '
        lblNo17_Kbn_Appearance.BackColor = System.Drawing.Color.White
        Me.lblNo17_Kbn.Appearance = lblNo17_Kbn_Appearance
        Me.lblNo17_Kbn.Location = New System.Drawing.Point(149, 618)
        Me.lblNo17_Kbn.Name = "lblNo17_Kbn"
        Me.lblNo17_Kbn.Size = New System.Drawing.Size(130, 20)
        Me.lblNo17_Kbn.TabIndex = 0
        '
        'txtM1_No07
        '
        Me.txtM1_No07.BackColor = System.Drawing.Color.White
        Me.txtM1_No07.ButtonWidth = 10
        Me.txtM1_No07.Day = 0
        Me.txtM1_No07.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No07.Era = ""
        Me.txtM1_No07.EraNumber = 0
        Me.txtM1_No07.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No07.Location = New System.Drawing.Point(332, 295)
        Me.txtM1_No07.Month = 0
        Me.txtM1_No07.Name = "txtM1_No07"
        Me.txtM1_No07.Size = New System.Drawing.Size(92, 21)
        Me.txtM1_No07.TabIndex = 8
        Me.txtM1_No07.Value = New Date(CType(0, Long))
        Me.txtM1_No07.Year = 0
        '
        'txtM2_No07
        '
        Me.txtM2_No07.BackColor = System.Drawing.Color.White
        Me.txtM2_No07.ButtonWidth = 10
        Me.txtM2_No07.Day = 0
        Me.txtM2_No07.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No07.Era = ""
        Me.txtM2_No07.EraNumber = 0
        Me.txtM2_No07.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No07.Location = New System.Drawing.Point(438, 295)
        Me.txtM2_No07.Month = 0
        Me.txtM2_No07.Name = "txtM2_No07"
        Me.txtM2_No07.Size = New System.Drawing.Size(92, 21)
        Me.txtM2_No07.TabIndex = 49
        Me.txtM2_No07.Value = New Date(CType(0, Long))
        Me.txtM2_No07.Year = 0
        '
        'txtM3_No07
        '
        Me.txtM3_No07.BackColor = System.Drawing.Color.White
        Me.txtM3_No07.ButtonWidth = 10
        Me.txtM3_No07.Day = 0
        Me.txtM3_No07.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No07.Era = ""
        Me.txtM3_No07.EraNumber = 0
        Me.txtM3_No07.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No07.Location = New System.Drawing.Point(545, 295)
        Me.txtM3_No07.Month = 0
        Me.txtM3_No07.Name = "txtM3_No07"
        Me.txtM3_No07.Size = New System.Drawing.Size(92, 21)
        Me.txtM3_No07.TabIndex = 90
        Me.txtM3_No07.Value = New Date(CType(0, Long))
        Me.txtM3_No07.Year = 0
        '
        'txtM4_No07
        '
        Me.txtM4_No07.BackColor = System.Drawing.Color.White
        Me.txtM4_No07.ButtonWidth = 10
        Me.txtM4_No07.Day = 0
        Me.txtM4_No07.DefaultValue = New Date(CType(0, Long))
        Me.txtM4_No07.Era = ""
        Me.txtM4_No07.EraNumber = 0
        Me.txtM4_No07.EraRangeDate = New Date(CType(0, Long))
        Me.txtM4_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No07.Location = New System.Drawing.Point(652, 295)
        Me.txtM4_No07.Month = 0
        Me.txtM4_No07.Name = "txtM4_No07"
        Me.txtM4_No07.Size = New System.Drawing.Size(92, 21)
        Me.txtM4_No07.TabIndex = 131
        Me.txtM4_No07.Value = New Date(CType(0, Long))
        Me.txtM4_No07.Year = 0
        '
        'txtM1_No01
        '
        Me.txtM1_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM1_No01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No01.HighlightText = True
        Me.txtM1_No01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM1_No01.IsScaleChanging = False
        Me.txtM1_No01.Location = New System.Drawing.Point(330, 109)
        Me.txtM1_No01.MaxLength = 18
        Me.txtM1_No01.MaxRow = 2
        Me.txtM1_No01.Name = "txtM1_No01"
        Me.txtM1_No01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No01.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No01.Size = New System.Drawing.Size(95, 25)
        Me.txtM1_No01.TabIndex = 2
        Me.txtM1_No01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM1_No02
        '
        Me.txtM1_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM1_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No02.HighlightText = True
        Me.txtM1_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM1_No02.IsScaleChanging = False
        Me.txtM1_No02.Location = New System.Drawing.Point(330, 140)
        Me.txtM1_No02.MaxLength = 18
        Me.txtM1_No02.MaxRow = 2
        Me.txtM1_No02.Name = "txtM1_No02"
        Me.txtM1_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No02.Size = New System.Drawing.Size(95, 25)
        Me.txtM1_No02.TabIndex = 3
        Me.txtM1_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM1_No03
        '
        Me.txtM1_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM1_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No03.HighlightText = True
        Me.txtM1_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM1_No03.IsScaleChanging = False
        Me.txtM1_No03.Location = New System.Drawing.Point(330, 170)
        Me.txtM1_No03.MaxLength = 18
        Me.txtM1_No03.MaxRow = 2
        Me.txtM1_No03.Name = "txtM1_No03"
        Me.txtM1_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No03.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No03.Size = New System.Drawing.Size(95, 25)
        Me.txtM1_No03.TabIndex = 4
        Me.txtM1_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM1_No04
        '
        Me.txtM1_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM1_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No04.HighlightText = True
        Me.txtM1_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM1_No04.IsScaleChanging = False
        Me.txtM1_No04.Location = New System.Drawing.Point(330, 201)
        Me.txtM1_No04.MaxLength = 18
        Me.txtM1_No04.MaxRow = 2
        Me.txtM1_No04.Name = "txtM1_No04"
        Me.txtM1_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No04.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No04.Size = New System.Drawing.Size(95, 25)
        Me.txtM1_No04.TabIndex = 5
        Me.txtM1_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM2_No01
        '
        Me.txtM2_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM2_No01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No01.HighlightText = True
        Me.txtM2_No01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM2_No01.IsScaleChanging = False
        Me.txtM2_No01.Location = New System.Drawing.Point(437, 109)
        Me.txtM2_No01.MaxLength = 18
        Me.txtM2_No01.MaxRow = 2
        Me.txtM2_No01.Name = "txtM2_No01"
        Me.txtM2_No01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No01.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No01.Size = New System.Drawing.Size(95, 25)
        Me.txtM2_No01.TabIndex = 43
        Me.txtM2_No01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM2_No02
        '
        Me.txtM2_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM2_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No02.HighlightText = True
        Me.txtM2_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM2_No02.IsScaleChanging = False
        Me.txtM2_No02.Location = New System.Drawing.Point(437, 140)
        Me.txtM2_No02.MaxLength = 18
        Me.txtM2_No02.MaxRow = 2
        Me.txtM2_No02.Name = "txtM2_No02"
        Me.txtM2_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No02.Size = New System.Drawing.Size(95, 25)
        Me.txtM2_No02.TabIndex = 44
        Me.txtM2_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM2_No03
        '
        Me.txtM2_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM2_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No03.HighlightText = True
        Me.txtM2_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM2_No03.IsScaleChanging = False
        Me.txtM2_No03.Location = New System.Drawing.Point(437, 170)
        Me.txtM2_No03.MaxLength = 18
        Me.txtM2_No03.MaxRow = 2
        Me.txtM2_No03.Name = "txtM2_No03"
        Me.txtM2_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No03.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No03.Size = New System.Drawing.Size(95, 25)
        Me.txtM2_No03.TabIndex = 45
        Me.txtM2_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM2_No04
        '
        Me.txtM2_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM2_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No04.HighlightText = True
        Me.txtM2_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM2_No04.IsScaleChanging = False
        Me.txtM2_No04.Location = New System.Drawing.Point(437, 201)
        Me.txtM2_No04.MaxLength = 18
        Me.txtM2_No04.MaxRow = 2
        Me.txtM2_No04.Name = "txtM2_No04"
        Me.txtM2_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No04.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No04.Size = New System.Drawing.Size(95, 25)
        Me.txtM2_No04.TabIndex = 46
        Me.txtM2_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM3_No01
        '
        Me.txtM3_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM3_No01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No01.HighlightText = True
        Me.txtM3_No01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM3_No01.IsScaleChanging = False
        Me.txtM3_No01.Location = New System.Drawing.Point(544, 109)
        Me.txtM3_No01.MaxLength = 18
        Me.txtM3_No01.MaxRow = 2
        Me.txtM3_No01.Name = "txtM3_No01"
        Me.txtM3_No01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No01.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No01.Size = New System.Drawing.Size(95, 25)
        Me.txtM3_No01.TabIndex = 84
        Me.txtM3_No01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM3_No02
        '
        Me.txtM3_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM3_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No02.HighlightText = True
        Me.txtM3_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM3_No02.IsScaleChanging = False
        Me.txtM3_No02.Location = New System.Drawing.Point(544, 140)
        Me.txtM3_No02.MaxLength = 18
        Me.txtM3_No02.MaxRow = 2
        Me.txtM3_No02.Name = "txtM3_No02"
        Me.txtM3_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No02.Size = New System.Drawing.Size(95, 25)
        Me.txtM3_No02.TabIndex = 85
        Me.txtM3_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM3_No03
        '
        Me.txtM3_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM3_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No03.HighlightText = True
        Me.txtM3_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM3_No03.IsScaleChanging = False
        Me.txtM3_No03.Location = New System.Drawing.Point(544, 170)
        Me.txtM3_No03.MaxLength = 18
        Me.txtM3_No03.MaxRow = 2
        Me.txtM3_No03.Name = "txtM3_No03"
        Me.txtM3_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No03.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No03.Size = New System.Drawing.Size(95, 25)
        Me.txtM3_No03.TabIndex = 86
        Me.txtM3_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM3_No04
        '
        Me.txtM3_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM3_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No04.HighlightText = True
        Me.txtM3_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM3_No04.IsScaleChanging = False
        Me.txtM3_No04.Location = New System.Drawing.Point(544, 201)
        Me.txtM3_No04.MaxLength = 18
        Me.txtM3_No04.MaxRow = 2
        Me.txtM3_No04.Name = "txtM3_No04"
        Me.txtM3_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No04.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No04.Size = New System.Drawing.Size(95, 25)
        Me.txtM3_No04.TabIndex = 87
        Me.txtM3_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM4_No01
        '
        Me.txtM4_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM4_No01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM4_No01.HighlightText = True
        Me.txtM4_No01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM4_No01.IsScaleChanging = False
        Me.txtM4_No01.Location = New System.Drawing.Point(650, 109)
        Me.txtM4_No01.MaxLength = 18
        Me.txtM4_No01.MaxRow = 2
        Me.txtM4_No01.Name = "txtM4_No01"
        Me.txtM4_No01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM4_No01.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM4_No01.Size = New System.Drawing.Size(95, 25)
        Me.txtM4_No01.TabIndex = 125
        Me.txtM4_No01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM4_No02
        '
        Me.txtM4_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM4_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM4_No02.HighlightText = True
        Me.txtM4_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM4_No02.IsScaleChanging = False
        Me.txtM4_No02.Location = New System.Drawing.Point(650, 140)
        Me.txtM4_No02.MaxLength = 18
        Me.txtM4_No02.MaxRow = 2
        Me.txtM4_No02.Name = "txtM4_No02"
        Me.txtM4_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM4_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM4_No02.Size = New System.Drawing.Size(95, 25)
        Me.txtM4_No02.TabIndex = 126
        Me.txtM4_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM4_No03
        '
        Me.txtM4_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM4_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM4_No03.HighlightText = True
        Me.txtM4_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM4_No03.IsScaleChanging = False
        Me.txtM4_No03.Location = New System.Drawing.Point(650, 170)
        Me.txtM4_No03.MaxLength = 18
        Me.txtM4_No03.MaxRow = 2
        Me.txtM4_No03.Name = "txtM4_No03"
        Me.txtM4_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM4_No03.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM4_No03.Size = New System.Drawing.Size(95, 25)
        Me.txtM4_No03.TabIndex = 127
        Me.txtM4_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM4_No04
        '
        Me.txtM4_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM4_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM4_No04.HighlightText = True
        Me.txtM4_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtM4_No04.IsScaleChanging = False
        Me.txtM4_No04.Location = New System.Drawing.Point(650, 201)
        Me.txtM4_No04.MaxLength = 18
        Me.txtM4_No04.MaxRow = 2
        Me.txtM4_No04.Name = "txtM4_No04"
        Me.txtM4_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM4_No04.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM4_No04.Size = New System.Drawing.Size(95, 25)
        Me.txtM4_No04.TabIndex = 128
        Me.txtM4_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold),
                    False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'frmHtsWB08x02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.FirstActiveControlName = "txtM1_No01"
        Me.Name = "frmHtsWB08x02"
        Me.PageTypeDataSetID = "HtsWB08x02Data"
        Me.ReportClassName = "HtsWB08x02Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM1_No11_Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No09_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM1_No11_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No10_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No09_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No10_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No13_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No13_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No14_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No14_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM1_No12_Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM1_No12_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No15_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No15_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No16_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No16_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No17_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No17_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM2_No11_Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM2_No11_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM2_No12_Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM2_No12_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No09_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No10_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No13_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No14_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No09_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No15_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No16_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No17_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No10_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No13_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No14_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No15_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No16_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No17_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM3_No11_Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM3_No11_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM3_No12_Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM3_No12_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No09_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No10_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No13_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No14_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No09_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No15_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No16_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No17_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No10_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No13_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No14_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No15_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No16_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No17_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM4_No11_Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM4_No11_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM4_No12_Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM4_No12_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No09_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No10_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No13_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No14_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No09_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No15_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No16_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No17_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No10_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No13_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No14_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No15_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No16_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No17_Over_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNo16_Kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNo17_Kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No09_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No09_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No09_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No09_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No10_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No13_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No14_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No15_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No16_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No17_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No10_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No13_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No14_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No15_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No16_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No17_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No10_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No13_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No14_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No15_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No16_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No17_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No10_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No13_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No14_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No15_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No16_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No17_Over, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
