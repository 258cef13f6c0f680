Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Win
Imports Jalnorex.Pap05.Hts.Data.Common
Imports Jalnorex.Pap05.Hts.Data.Constants
Imports Jalnorex.Pap05.Hts.Data.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsWB13x05
    Inherits frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'txtM2_No31
        '
        Me.txtM2_No31.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No31.TabIndex = 64
        Me.txtM2_No31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtM2_No31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No31.Value = Nothing
        '
        'txtM3_No31
        '
        Me.txtM3_No31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No31.ClearAction = GrapeCity.Win.Input.ClearAction.TextAndDefaultValue
        Me.txtM3_No31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No31.Location = New System.Drawing.Point(469, 843)
        Me.txtM3_No31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No31.Name = "txtM3_No31"
        Me.txtM3_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No31.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No31.TabIndex = 95
        Me.txtM3_No31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtM3_No31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No31.Value = Nothing
        '
        'txtM4_No31
        '
        Me.txtM4_No31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No31.ClearAction = GrapeCity.Win.Input.ClearAction.TextAndDefaultValue
        Me.txtM4_No31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No31.Location = New System.Drawing.Point(560, 843)
        Me.txtM4_No31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No31.Name = "txtM4_No31"
        Me.txtM4_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No31.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No31.TabIndex = 126
        Me.txtM4_No31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtM4_No31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No31.Value = Nothing
        '
        'txtM5_No31
        '
        Me.txtM5_No31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No31.ClearAction = GrapeCity.Win.Input.ClearAction.TextAndDefaultValue
        Me.txtM5_No31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No31.Location = New System.Drawing.Point(651, 843)
        Me.txtM5_No31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No31.Name = "txtM5_No31"
        Me.txtM5_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No31.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No31.TabIndex = 146
        Me.txtM5_No31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtM5_No31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM5_No31.Value = Nothing
        '
        'txtNo29_Kbn
        '
        Me.txtNo29_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo29_Kbn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo29_Kbn.HighlightText = True
        Me.txtNo29_Kbn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNo29_Kbn.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtNo29_Kbn.IsScaleChanging = False
        Me.txtNo29_Kbn.Location = New System.Drawing.Point(224, 797)
        Me.txtNo29_Kbn.MaxLength = 3
        Me.txtNo29_Kbn.Name = "txtNo29_Kbn"
        Me.txtNo29_Kbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNo29_Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo29_Kbn.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo29_Kbn.Size = New System.Drawing.Size(23, 12)
        Me.txtNo29_Kbn.TabIndex = 30
        Me.txtNo29_Kbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo29_Kbn.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo35_Kbn
        '
        Me.txtNo35_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo35_Kbn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo35_Kbn.HighlightText = True
        Me.txtNo35_Kbn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNo35_Kbn.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtNo35_Kbn.IsScaleChanging = False
        Me.txtNo35_Kbn.Location = New System.Drawing.Point(227, 957)
        Me.txtNo35_Kbn.MaxLength = 3
        Me.txtNo35_Kbn.Name = "txtNo35_Kbn"
        Me.txtNo35_Kbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNo35_Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo35_Kbn.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo35_Kbn.Size = New System.Drawing.Size(23, 12)
        Me.txtNo35_Kbn.TabIndex = 150
        Me.txtNo35_Kbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo35_Kbn.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo41_Kbn
        '
        Me.txtNo41_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo41_Kbn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo41_Kbn.HighlightText = True
        Me.txtNo41_Kbn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNo41_Kbn.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtNo41_Kbn.IsScaleChanging = False
        Me.txtNo41_Kbn.Location = New System.Drawing.Point(535, 921)
        Me.txtNo41_Kbn.MaxLength = 3
        Me.txtNo41_Kbn.Name = "txtNo41_Kbn"
        Me.txtNo41_Kbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNo41_Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo41_Kbn.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo41_Kbn.Size = New System.Drawing.Size(23, 12)
        Me.txtNo41_Kbn.TabIndex = 157
        Me.txtNo41_Kbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo41_Kbn.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM4_No13
        '
        Me.txtM4_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM4_No13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM4_No13.HighlightText = True
        Me.txtM4_No13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No13.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtM4_No13.IsScaleChanging = False
        Me.txtM4_No13.Location = New System.Drawing.Point(558, 397)
        Me.txtM4_No13.MaxLength = 16
        Me.txtM4_No13.MaxRow = 2
        Me.txtM4_No13.Name = "txtM4_No13"
        Me.txtM4_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM4_No13.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM4_No13.Size = New System.Drawing.Size(85, 27)
        Me.txtM4_No13.TabIndex = 108
        Me.txtM4_No13.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM3_No13
        '
        Me.txtM3_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM3_No13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No13.HighlightText = True
        Me.txtM3_No13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No13.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtM3_No13.IsScaleChanging = False
        Me.txtM3_No13.Location = New System.Drawing.Point(466, 397)
        Me.txtM3_No13.MaxLength = 16
        Me.txtM3_No13.MaxRow = 2
        Me.txtM3_No13.Name = "txtM3_No13"
        Me.txtM3_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM3_No13.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No13.Size = New System.Drawing.Size(85, 27)
        Me.txtM3_No13.TabIndex = 77
        Me.txtM3_No13.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM2_No13
        '
        Me.txtM2_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM2_No13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No13.HighlightText = True
        Me.txtM2_No13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No13.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtM2_No13.IsScaleChanging = False
        Me.txtM2_No13.Location = New System.Drawing.Point(376, 397)
        Me.txtM2_No13.MaxLength = 16
        Me.txtM2_No13.MaxRow = 2
        Me.txtM2_No13.Name = "txtM2_No13"
        Me.txtM2_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM2_No13.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No13.Size = New System.Drawing.Size(85, 27)
        Me.txtM2_No13.TabIndex = 46
        Me.txtM2_No13.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM1_No13
        '
        Me.txtM1_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM1_No13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No13.HighlightText = True
        Me.txtM1_No13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No13.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtM1_No13.IsScaleChanging = False
        Me.txtM1_No13.Location = New System.Drawing.Point(284, 397)
        Me.txtM1_No13.MaxLength = 16
        Me.txtM1_No13.MaxRow = 2
        Me.txtM1_No13.Name = "txtM1_No13"
        Me.txtM1_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM1_No13.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No13.Size = New System.Drawing.Size(85, 27)
        Me.txtM1_No13.TabIndex = 14
        Me.txtM1_No13.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM4_No02
        '
        Me.txtM4_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM4_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM4_No02.HighlightText = True
        Me.txtM4_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtM4_No02.IsScaleChanging = False
        Me.txtM4_No02.Location = New System.Drawing.Point(558, 138)
        Me.txtM4_No02.MaxLength = 16
        Me.txtM4_No02.MaxRow = 2
        Me.txtM4_No02.Name = "txtM4_No02"
        Me.txtM4_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM4_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM4_No02.Size = New System.Drawing.Size(85, 27)
        Me.txtM4_No02.TabIndex = 97
        Me.txtM4_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM3_No02
        '
        Me.txtM3_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM3_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No02.HighlightText = True
        Me.txtM3_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtM3_No02.IsScaleChanging = False
        Me.txtM3_No02.Location = New System.Drawing.Point(466, 138)
        Me.txtM3_No02.MaxLength = 16
        Me.txtM3_No02.MaxRow = 2
        Me.txtM3_No02.Name = "txtM3_No02"
        Me.txtM3_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM3_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No02.Size = New System.Drawing.Size(85, 27)
        Me.txtM3_No02.TabIndex = 66
        Me.txtM3_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM2_No02
        '
        Me.txtM2_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM2_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No02.HighlightText = True
        Me.txtM2_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtM2_No02.IsScaleChanging = False
        Me.txtM2_No02.Location = New System.Drawing.Point(376, 138)
        Me.txtM2_No02.MaxLength = 16
        Me.txtM2_No02.MaxRow = 2
        Me.txtM2_No02.Name = "txtM2_No02"
        Me.txtM2_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM2_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No02.Size = New System.Drawing.Size(85, 27)
        Me.txtM2_No02.TabIndex = 35
        Me.txtM2_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM1_No02
        '
        Me.txtM1_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM1_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No02.HighlightText = True
        Me.txtM1_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.ImeSpecified
        Me.txtM1_No02.IsScaleChanging = False
        Me.txtM1_No02.Location = New System.Drawing.Point(284, 138)
        Me.txtM1_No02.MaxLength = 16
        Me.txtM1_No02.MaxRow = 2
        Me.txtM1_No02.Name = "txtM1_No02"
        Me.txtM1_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM1_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No02.Size = New System.Drawing.Size(85, 27)
        Me.txtM1_No02.TabIndex = 3
        Me.txtM1_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'frmHtsWB13x05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Name = "frmHtsWB13x05"
        Me.PageTypeDataSetID = "HtsWB13x05Data"
        Me.ReportClassName = "HtsWB13x05Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM5_No31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
