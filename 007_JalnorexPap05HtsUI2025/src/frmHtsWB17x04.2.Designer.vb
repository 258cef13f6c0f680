Partial Public Class frmHtsWB17x04
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB17x04))
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No20_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No20_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No20_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No22_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No22_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No22_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No22_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No22_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No22_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No24_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No24_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No24_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No24_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No24_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No24_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No26_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No26_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No26_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No26_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No26_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No26_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No28_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No28_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No28_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No28_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No28_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No28_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No30_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No30_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No30_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No30_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No30_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No30_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.Block1Item32Yes, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.chkM1_No32_Nashi, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.Block2Item32Yes, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.chkM2_No32_Nashi, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.Block3Item32Yes, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.chkM3_No32_Nashi, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo30_Text, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No11_From, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No11_To, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No11_From, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No11_To, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No11_From, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No11_To, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No27, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No29, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No25, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No27, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No29, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No25, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No27, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No29, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No25, 0)
        Me.picReportImage.Image = resources.GetObject("picReportImage.Image")
        Me.picReportImage.Size = New System.Drawing.Size(801, 1128)
        Me.txtKomonsakiName.Location = New System.Drawing.Point(508, 73)
        Me.txtKomonsakiName.Size = New System.Drawing.Size(240, 18)
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(389, 83)
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(389, 62)
        Me.txtM1_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No01.HighlightText = True
        Me.txtM1_No01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM1_No01.IsScaleChanging = False
        Me.txtM1_No01.Location = New System.Drawing.Point(318, 107)
        Me.txtM1_No01.MaxLength = 20
        Me.txtM1_No01.MaxRow = 2
        Me.txtM1_No01.Name = "txtM1_No01"
        Me.txtM1_No01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No01.Size = New System.Drawing.Size(124, 28)
        Me.txtM1_No01.TabIndex = 2
        Me.txtM1_No01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM2_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No01.HighlightText = True
        Me.txtM2_No01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM2_No01.IsScaleChanging = False
        Me.txtM2_No01.Location = New System.Drawing.Point(466, 107)
        Me.txtM2_No01.MaxLength = 20
        Me.txtM2_No01.MaxRow = 2
        Me.txtM2_No01.Name = "txtM2_No01"
        Me.txtM2_No01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No01.Size = New System.Drawing.Size(124, 28)
        Me.txtM2_No01.TabIndex = 59
        Me.txtM2_No01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM3_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No01.HighlightText = True
        Me.txtM3_No01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM3_No01.IsScaleChanging = False
        Me.txtM3_No01.Location = New System.Drawing.Point(615, 107)
        Me.txtM3_No01.MaxLength = 20
        Me.txtM3_No01.MaxRow = 2
        Me.txtM3_No01.Name = "txtM3_No01"
        Me.txtM3_No01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No01.Size = New System.Drawing.Size(124, 28)
        Me.txtM3_No01.TabIndex = 116
        Me.txtM3_No01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM3_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No02.HighlightText = True
        Me.txtM3_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM3_No02.IsScaleChanging = False
        Me.txtM3_No02.Location = New System.Drawing.Point(615, 138)
        Me.txtM3_No02.MaxLength = 20
        Me.txtM3_No02.MaxRow = 2
        Me.txtM3_No02.Name = "txtM3_No02"
        Me.txtM3_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No02.Size = New System.Drawing.Size(124, 28)
        Me.txtM3_No02.TabIndex = 117
        Me.txtM3_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM2_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No02.HighlightText = True
        Me.txtM2_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM2_No02.IsScaleChanging = False
        Me.txtM2_No02.Location = New System.Drawing.Point(466, 138)
        Me.txtM2_No02.MaxLength = 20
        Me.txtM2_No02.MaxRow = 2
        Me.txtM2_No02.Name = "txtM2_No02"
        Me.txtM2_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No02.Size = New System.Drawing.Size(124, 28)
        Me.txtM2_No02.TabIndex = 60
        Me.txtM2_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM1_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No02.HighlightText = True
        Me.txtM1_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM1_No02.IsScaleChanging = False
        Me.txtM1_No02.Location = New System.Drawing.Point(318, 138)
        Me.txtM1_No02.MaxLength = 20
        Me.txtM1_No02.MaxRow = 2
        Me.txtM1_No02.Name = "txtM1_No02"
        Me.txtM1_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No02.Size = New System.Drawing.Size(124, 28)
        Me.txtM1_No02.TabIndex = 3
        Me.txtM1_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM3_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No03.HighlightText = True
        Me.txtM3_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM3_No03.IsScaleChanging = False
        Me.txtM3_No03.Location = New System.Drawing.Point(615, 169)
        Me.txtM3_No03.MaxLength = 20
        Me.txtM3_No03.MaxRow = 2
        Me.txtM3_No03.Name = "txtM3_No03"
        Me.txtM3_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No03.Size = New System.Drawing.Size(124, 28)
        Me.txtM3_No03.TabIndex = 118
        Me.txtM3_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM2_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No03.HighlightText = True
        Me.txtM2_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM2_No03.IsScaleChanging = False
        Me.txtM2_No03.Location = New System.Drawing.Point(466, 169)
        Me.txtM2_No03.MaxLength = 20
        Me.txtM2_No03.MaxRow = 2
        Me.txtM2_No03.Name = "txtM2_No03"
        Me.txtM2_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No03.Size = New System.Drawing.Size(124, 28)
        Me.txtM2_No03.TabIndex = 61
        Me.txtM2_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM1_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No03.HighlightText = True
        Me.txtM1_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM1_No03.IsScaleChanging = False
        Me.txtM1_No03.Location = New System.Drawing.Point(318, 169)
        Me.txtM1_No03.MaxLength = 20
        Me.txtM1_No03.MaxRow = 2
        Me.txtM1_No03.Name = "txtM1_No03"
        Me.txtM1_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No03.Size = New System.Drawing.Size(124, 28)
        Me.txtM1_No03.TabIndex = 4
        Me.txtM1_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM3_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No04.HighlightText = True
        Me.txtM3_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM3_No04.IsScaleChanging = False
        Me.txtM3_No04.Location = New System.Drawing.Point(615, 199)
        Me.txtM3_No04.MaxLength = 20
        Me.txtM3_No04.MaxRow = 2
        Me.txtM3_No04.Name = "txtM3_No04"
        Me.txtM3_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No04.Size = New System.Drawing.Size(124, 28)
        Me.txtM3_No04.TabIndex = 119
        Me.txtM3_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM2_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No04.HighlightText = True
        Me.txtM2_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM2_No04.IsScaleChanging = False
        Me.txtM2_No04.Location = New System.Drawing.Point(466, 199)
        Me.txtM2_No04.MaxLength = 20
        Me.txtM2_No04.MaxRow = 2
        Me.txtM2_No04.Name = "txtM2_No04"
        Me.txtM2_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No04.Size = New System.Drawing.Size(124, 28)
        Me.txtM2_No04.TabIndex = 62
        Me.txtM2_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM1_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No04.HighlightText = True
        Me.txtM1_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM1_No04.IsScaleChanging = False
        Me.txtM1_No04.Location = New System.Drawing.Point(318, 199)
        Me.txtM1_No04.MaxLength = 20
        Me.txtM1_No04.MaxRow = 2
        Me.txtM1_No04.Name = "txtM1_No04"
        Me.txtM1_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No04.Size = New System.Drawing.Size(124, 28)
        Me.txtM1_No04.TabIndex = 5
        Me.txtM1_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM1_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM1_No05, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        CType(Me.txtM1_No05, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM1_No05, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No05.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No05.Location = New System.Drawing.Point(344, 232)
        Me.txtM1_No05.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtM1_No05.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtM1_No05.Name = "txtM1_No05"
        CType(Me.txtM1_No05, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No05.Size = New System.Drawing.Size(68, 23)
        CType(Me.txtM1_No05, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No05.TabIndex = 6
        CType(Me.txtM1_No05, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtM1_No05, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtM1_No05, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtM2_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM2_No05, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        CType(Me.txtM2_No05, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM2_No05, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No05.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No05.Location = New System.Drawing.Point(491, 232)
        Me.txtM2_No05.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtM2_No05.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtM2_No05.Name = "txtM2_No05"
        CType(Me.txtM2_No05, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No05.Size = New System.Drawing.Size(68, 23)
        CType(Me.txtM2_No05, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No05.TabIndex = 63
        CType(Me.txtM2_No05, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtM2_No05, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtM2_No05, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtM3_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM3_No05, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        CType(Me.txtM3_No05, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM3_No05, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No05.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No05.Location = New System.Drawing.Point(641, 232)
        Me.txtM3_No05.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtM3_No05.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtM3_No05.Name = "txtM3_No05"
        CType(Me.txtM3_No05, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No05.Size = New System.Drawing.Size(68, 23)
        CType(Me.txtM3_No05, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No05.TabIndex = 120
        CType(Me.txtM3_No05, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtM3_No05, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtM3_No05, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtM1_No06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM1_No06, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        CType(Me.txtM1_No06, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        CType(Me.txtM1_No06, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No06.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No06.Location = New System.Drawing.Point(311, 265)
        Me.txtM1_No06.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No06.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No06.Name = "txtM1_No06"
        CType(Me.txtM1_No06, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No06.Size = New System.Drawing.Size(107, 18)
        CType(Me.txtM1_No06, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No06.TabIndex = 7
        CType(Me.txtM1_No06, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtM1_No06, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtM1_No06, GrapeCity.Win.Input.Number).Value = Nothing
        CType(Me.txtM1_No06_Tani, GrapeCity.Win.Input.Edit).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No06_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CType(Me.txtM1_No06_Tani, GrapeCity.Win.Input.Edit).HighlightText = True
        Me.txtM1_No06_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No06_Tani.Location = New System.Drawing.Point(419, 265)
        Me.txtM1_No06_Tani.MaxLength = 4
        Me.txtM1_No06_Tani.Name = "txtM1_No06_Tani"
        CType(Me.txtM1_No06_Tani, GrapeCity.Win.Input.Edit).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No06_Tani.Size = New System.Drawing.Size(30, 18)
        Me.txtM1_No06_Tani.TabIndex = 8
        CType(Me.txtM1_No06_Tani, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtM2_No06_Tani, GrapeCity.Win.Input.Edit).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No06_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CType(Me.txtM2_No06_Tani, GrapeCity.Win.Input.Edit).HighlightText = True
        Me.txtM2_No06_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No06_Tani.Location = New System.Drawing.Point(568, 265)
        Me.txtM2_No06_Tani.MaxLength = 4
        Me.txtM2_No06_Tani.Name = "txtM2_No06_Tani"
        CType(Me.txtM2_No06_Tani, GrapeCity.Win.Input.Edit).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No06_Tani.Size = New System.Drawing.Size(30, 18)
        Me.txtM2_No06_Tani.TabIndex = 65
        CType(Me.txtM2_No06_Tani, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM2_No06, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        CType(Me.txtM2_No06, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        CType(Me.txtM2_No06, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No06.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No06.Location = New System.Drawing.Point(460, 265)
        Me.txtM2_No06.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No06.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No06.Name = "txtM2_No06"
        CType(Me.txtM2_No06, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No06.Size = New System.Drawing.Size(107, 18)
        CType(Me.txtM2_No06, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No06.TabIndex = 64
        CType(Me.txtM2_No06, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtM2_No06, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtM2_No06, GrapeCity.Win.Input.Number).Value = Nothing
        CType(Me.txtM3_No06_Tani, GrapeCity.Win.Input.Edit).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No06_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CType(Me.txtM3_No06_Tani, GrapeCity.Win.Input.Edit).HighlightText = True
        Me.txtM3_No06_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No06_Tani.Location = New System.Drawing.Point(716, 265)
        Me.txtM3_No06_Tani.MaxLength = 4
        Me.txtM3_No06_Tani.Name = "txtM3_No06_Tani"
        CType(Me.txtM3_No06_Tani, GrapeCity.Win.Input.Edit).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No06_Tani.Size = New System.Drawing.Size(30, 18)
        Me.txtM3_No06_Tani.TabIndex = 122
        CType(Me.txtM3_No06_Tani, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM3_No06, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        CType(Me.txtM3_No06, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        CType(Me.txtM3_No06, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No06.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No06.Location = New System.Drawing.Point(608, 265)
        Me.txtM3_No06.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No06.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No06.Name = "txtM3_No06"
        CType(Me.txtM3_No06, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Linear, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AutoComplete, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AcceptData, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No06.Size = New System.Drawing.Size(107, 18)
        CType(Me.txtM3_No06, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No06.TabIndex = 121
        CType(Me.txtM3_No06, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtM3_No06, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtM3_No06, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtM1_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No07.HighlightText = True
        Me.txtM1_No07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NotControl
        Me.txtM1_No07.IsScaleChanging = False
        Me.txtM1_No07.Location = New System.Drawing.Point(335, 289)
        Me.txtM1_No07.MaxLength = 12
        Me.txtM1_No07.MaxRow = 2
        Me.txtM1_No07.Name = "txtM1_No07"
        Me.txtM1_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No07.Size = New System.Drawing.Size(76, 28)
        Me.txtM1_No07.TabIndex = 9
        Me.txtM1_No07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        Me.txtM2_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
