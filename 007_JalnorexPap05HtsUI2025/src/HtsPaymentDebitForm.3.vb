Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x05x04
    Inherits frmHtsTreePageBase

#Region "Windows Form デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtUkeKbn07
        '
        txtUkeKbn07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtUkeKbn07.Size = New System.Drawing.Size(88, 20)
        txtUkeKbn07.TabIndex = 98
        '
        'txtKashiName07
        '
        txtKashiName07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiName07.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiName07.HighlightText = True
        txtKashiName07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiName07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiName07.IsScaleChanging = False
        txtKashiName07.Location = New System.Drawing.Point(104, 860)
        txtKashiName07.MaxLength = 16
        txtKashiName07.MaxRow = 2
        txtKashiName07.Name = "txtKashiName07"
        txtKashiName07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiName07.Size = New System.Drawing.Size(140, 36)
        txtKashiName07.TabIndex = 99
        txtKashiName07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine26
        '
        JalnorexLine26.LineType = JalnorexLine.LineTypes.WithOut_Upper_Left
        JalnorexLine26.Location = New System.Drawing.Point(0, 856)
        JalnorexLine26.Name = "JalnorexLine26"
        JalnorexLine26.Size = New System.Drawing.Size(816, 1)
        JalnorexLine26.TabIndex = 2256
        JalnorexLine26.TabStop = False
        '
        'txtKashiBiko06
        '
        txtKashiBiko06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiBiko06.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiBiko06.HighlightText = True
        txtKashiBiko06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiBiko06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiBiko06.IsScaleChanging = False
        txtKashiBiko06.Location = New System.Drawing.Point(704, 818)
        txtKashiBiko06.MaxLength = 12
        txtKashiBiko06.MaxRow = 2
        txtKashiBiko06.Name = "txtKashiBiko06"
        txtKashiBiko06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiBiko06.Size = New System.Drawing.Size(108, 36)
        txtKashiBiko06.TabIndex = 97
        txtKashiBiko06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiKin06
        '
        txtKashiKin06.BackColor = System.Drawing.Color.White
        txtKashiKin06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKashiKin06.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        txtKashiKin06.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKashiKin06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtKashiKin06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKashiKin06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtKashiKin06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiKin06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKashiKin06.Location = New System.Drawing.Point(568, 832)
        txtKashiKin06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKashiKin06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKashiKin06.Name = "txtKashiKin06"
        txtKashiKin06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtKashiKin06.Size = New System.Drawing.Size(128, 20)
        txtKashiKin06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtKashiKin06.TabIndex = 96
        txtKashiKin06.Value = Nothing
        '
        'txtUkeRishi06
        '
        txtUkeRishi06.BackColor = System.Drawing.Color.White
        txtUkeRishi06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtUkeRishi06.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        txtUkeRishi06.Cursor = System.Windows.Forms.Cursors.IBeam
        txtUkeRishi06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtUkeRishi06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtUkeRishi06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeRishi06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtUkeRishi06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtUkeRishi06.Location = New System.Drawing.Point(432, 832)
        txtUkeRishi06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtUkeRishi06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtUkeRishi06.Name = "txtUkeRishi06"
        txtUkeRishi06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtUkeRishi06.Size = New System.Drawing.Size(128, 20)
        txtUkeRishi06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeRishi06.TabIndex = 95
        txtUkeRishi06.Value = Nothing
        '
        'txtKashiAdr06
        '
        txtKashiAdr06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiAdr06.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiAdr06.HighlightText = True
        txtKashiAdr06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiAdr06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiAdr06.IsScaleChanging = False
        txtKashiAdr06.Location = New System.Drawing.Point(252, 818)
        txtKashiAdr06.MaxLength = 20
        txtKashiAdr06.MaxRow = 2
        txtKashiAdr06.Name = "txtKashiAdr06"
        txtKashiAdr06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiAdr06.Size = New System.Drawing.Size(172, 36)
        txtKashiAdr06.TabIndex = 94
        txtKashiAdr06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeKbn06
        '
        txtUkeKbn06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeKbn06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtUkeKbn06.HighlightText = True
        txtUkeKbn06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtUkeKbn06.Location = New System.Drawing.Point(8, 824)
        txtUkeKbn06.MaxLength = 10
        txtUkeKbn06.Name = "txtUkeKbn06"
        txtUkeKbn06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtUkeKbn06.Size = New System.Drawing.Size(88, 20)
        txtUkeKbn06.TabIndex = 92
        '
        'txtKashiName06
        '
        txtKashiName06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiName06.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiName06.HighlightText = True
        txtKashiName06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiName06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiName06.IsScaleChanging = False
        txtKashiName06.Location = New System.Drawing.Point(104, 818)
        txtKashiName06.MaxLength = 16
        txtKashiName06.MaxRow = 2
        txtKashiName06.Name = "txtKashiName06"
        txtKashiName06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiName06.Size = New System.Drawing.Size(140, 36)
        txtKashiName06.TabIndex = 93
        txtKashiName06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine27
        '
        JalnorexLine27.LineType = JalnorexLine.LineTypes.WithOut_Upper_Left
        JalnorexLine27.Location = New System.Drawing.Point(0, 814)
        JalnorexLine27.Name = "JalnorexLine27"
        JalnorexLine27.Size = New System.Drawing.Size(816, 1)
        JalnorexLine27.TabIndex = 2249
        JalnorexLine27.TabStop = False
        '
        'txtKashiBiko05
        '
        txtKashiBiko05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiBiko05.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiBiko05.HighlightText = True
        txtKashiBiko05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiBiko05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiBiko05.IsScaleChanging = False
        txtKashiBiko05.Location = New System.Drawing.Point(704, 776)
        txtKashiBiko05.MaxLength = 12
        txtKashiBiko05.MaxRow = 2
        txtKashiBiko05.Name = "txtKashiBiko05"
        txtKashiBiko05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiBiko05.Size = New System.Drawing.Size(108, 36)
        txtKashiBiko05.TabIndex = 91
        txtKashiBiko05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiKin05
        '
        txtKashiKin05.BackColor = System.Drawing.Color.White
        txtKashiKin05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKashiKin05.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        txtKashiKin05.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKashiKin05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtKashiKin05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKashiKin05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtKashiKin05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiKin05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKashiKin05.Location = New System.Drawing.Point(568, 790)
        txtKashiKin05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKashiKin05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKashiKin05.Name = "txtKashiKin05"
        txtKashiKin05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtKashiKin05.Size = New System.Drawing.Size(128, 20)
        txtKashiKin05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtKashiKin05.TabIndex = 90
        txtKashiKin05.Value = Nothing
        '
        'txtUkeRishi05
        '
        txtUkeRishi05.BackColor = System.Drawing.Color.White
        txtUkeRishi05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtUkeRishi05.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        txtUkeRishi05.Cursor = System.Windows.Forms.Cursors.IBeam
        txtUkeRishi05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtUkeRishi05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtUkeRishi05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeRishi05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtUkeRishi05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtUkeRishi05.Location = New System.Drawing.Point(432, 790)
        txtUkeRishi05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtUkeRishi05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtUkeRishi05.Name = "txtUkeRishi05"
        txtUkeRishi05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtUkeRishi05.Size = New System.Drawing.Size(128, 20)
        txtUkeRishi05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeRishi05.TabIndex = 89
        txtUkeRishi05.Value = Nothing
        '
        'txtKashiAdr05
        '
        txtKashiAdr05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiAdr05.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiAdr05.HighlightText = True
        txtKashiAdr05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiAdr05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiAdr05.IsScaleChanging = False
        txtKashiAdr05.Location = New System.Drawing.Point(252, 776)
        txtKashiAdr05.MaxLength = 20
        txtKashiAdr05.MaxRow = 2
        txtKashiAdr05.Name = "txtKashiAdr05"
        txtKashiAdr05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiAdr05.Size = New System.Drawing.Size(172, 36)
        txtKashiAdr05.TabIndex = 88
        txtKashiAdr05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeKbn05
        '
        txtUkeKbn05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeKbn05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtUkeKbn05.HighlightText = True
        txtUkeKbn05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtUkeKbn05.Location = New System.Drawing.Point(8, 782)
        txtUkeKbn05.MaxLength = 10
        txtUkeKbn05.Name = "txtUkeKbn05"
        txtUkeKbn05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtUkeKbn05.Size = New System.Drawing.Size(88, 20)
        txtUkeKbn05.TabIndex = 86
        '
        'txtKashiName05
        '
        txtKashiName05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiName05.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiName05.HighlightText = True
        txtKashiName05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiName05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiName05.IsScaleChanging = False
        txtKashiName05.Location = New System.Drawing.Point(104, 776)
        txtKashiName05.MaxLength = 16
        txtKashiName05.MaxRow = 2
        txtKashiName05.Name = "txtKashiName05"
        txtKashiName05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiName05.Size = New System.Drawing.Size(140, 36)
        txtKashiName05.TabIndex = 87
        txtKashiName05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine28
        '
        JalnorexLine28.LineType = JalnorexLine.LineTypes.WithOut_Upper_Left
        JalnorexLine28.Location = New System.Drawing.Point(0, 772)
        JalnorexLine28.Name = "JalnorexLine28"
        JalnorexLine28.Size = New System.Drawing.Size(812, 1)
        JalnorexLine28.TabIndex = 2242
        JalnorexLine28.TabStop = False
        '
        'txtKashiBiko04
        '
        txtKashiBiko04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiBiko04.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiBiko04.HighlightText = True
        txtKashiBiko04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiBiko04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiBiko04.IsScaleChanging = False
        txtKashiBiko04.Location = New System.Drawing.Point(704, 734)
        txtKashiBiko04.MaxLength = 12
        txtKashiBiko04.MaxRow = 2
        txtKashiBiko04.Name = "txtKashiBiko04"
        txtKashiBiko04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiBiko04.Size = New System.Drawing.Size(108, 36)
        txtKashiBiko04.TabIndex = 85
        txtKashiBiko04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiKin04
        '
        txtKashiKin04.BackColor = System.Drawing.Color.White
        txtKashiKin04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKashiKin04.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        txtKashiKin04.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKashiKin04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtKashiKin04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKashiKin04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtKashiKin04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiKin04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKashiKin04.Location = New System.Drawing.Point(568, 748)
        txtKashiKin04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKashiKin04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKashiKin04.Name = "txtKashiKin04"
        txtKashiKin04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtKashiKin04.Size = New System.Drawing.Size(128, 20)
        txtKashiKin04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtKashiKin04.TabIndex = 84
        txtKashiKin04.Value = Nothing
        '
        'txtUkeRishi04
        '
        txtUkeRishi04.BackColor = System.Drawing.Color.White
        txtUkeRishi04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtUkeRishi04.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        txtUkeRishi04.Cursor = System.Windows.Forms.Cursors.IBeam
        txtUkeRishi04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtUkeRishi04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtUkeRishi04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeRishi04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtUkeRishi04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtUkeRishi04.Location = New System.Drawing.Point(432, 748)
        txtUkeRishi04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtUkeRishi04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtUkeRishi04.Name = "txtUkeRishi04"
        txtUkeRishi04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtUkeRishi04.Size = New System.Drawing.Size(128, 20)
        txtUkeRishi04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeRishi04.TabIndex = 83
        txtUkeRishi04.Value = Nothing
        '
        'txtKashiAdr04
        '
        txtKashiAdr04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiAdr04.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiAdr04.HighlightText = True
        txtKashiAdr04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiAdr04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiAdr04.IsScaleChanging = False
        txtKashiAdr04.Location = New System.Drawing.Point(252, 734)
        txtKashiAdr04.MaxLength = 20
        txtKashiAdr04.MaxRow = 2
        txtKashiAdr04.Name = "txtKashiAdr04"
        txtKashiAdr04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiAdr04.Size = New System.Drawing.Size(172, 36)
        txtKashiAdr04.TabIndex = 82
        txtKashiAdr04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeKbn04
        '
        txtUkeKbn04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeKbn04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtUkeKbn04.HighlightText = True
        txtUkeKbn04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtUkeKbn04.Location = New System.Drawing.Point(8, 740)
        txtUkeKbn04.MaxLength = 10
        txtUkeKbn04.Name = "txtUkeKbn04"
        txtUkeKbn04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtUkeKbn04.Size = New System.Drawing.Size(88, 20)
        txtUkeKbn04.TabIndex = 80
        '
        'txtKashiName04
        '
        txtKashiName04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiName04.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiName04.HighlightText = True
        txtKashiName04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiName04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiName04.IsScaleChanging = False
        txtKashiName04.Location = New System.Drawing.Point(104, 734)
        txtKashiName04.MaxLength = 16
        txtKashiName04.MaxRow = 2
        txtKashiName04.Name = "txtKashiName04"
        txtKashiName04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiName04.Size = New System.Drawing.Size(140, 36)
        txtKashiName04.TabIndex = 81
        txtKashiName04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine29
        '
        JalnorexLine29.LineType = JalnorexLine.LineTypes.WithOut_Upper_Left
        JalnorexLine29.Location = New System.Drawing.Point(0, 730)
        JalnorexLine29.Name = "JalnorexLine29"
        JalnorexLine29.Size = New System.Drawing.Size(816, 1)
        JalnorexLine29.TabIndex = 2235
        JalnorexLine29.TabStop = False
        '
        'txtKashiBiko03
        '
        txtKashiBiko03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiBiko03.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiBiko03.HighlightText = True
        txtKashiBiko03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiBiko03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiBiko03.IsScaleChanging = False
        txtKashiBiko03.Location = New System.Drawing.Point(704, 692)
        txtKashiBiko03.MaxLength = 12
        txtKashiBiko03.MaxRow = 2
        txtKashiBiko03.Name = "txtKashiBiko03"
        txtKashiBiko03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKashiBiko03.Size = New System.Drawing.Size(108, 36)
        txtKashiBiko03.TabIndex = 79
        txtKashiBiko03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiKin03
        '
        txtKashiKin03.BackColor = System.Drawing.Color.White
        txtKashiKin03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKashiKin03.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        txtKashiKin03.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKashiKin03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtKashiKin03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKashiKin03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtKashiKin03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiKin03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKashiKin03.Location = New System.Drawing.Point(568, 706)
        txtKashiKin03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKashiKin03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKashiKin03.Name = "txtKashiKin03"
        txtKashiKin03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtKashiKin03.Size = New System.Drawing.Size(128, 20)
        txtKashiKin03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtKashiKin03.TabIndex = 78
        txtKashiKin03.Value = Nothing
        '
        'txtUkeRishi03
        '
        txtUkeRishi03.BackColor = System.Drawing.Color.White
        txtUkeRishi03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtUkeRishi03.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        txtUkeRishi03.Cursor = System.Windows.Forms.Cursors.IBeam
        txtUkeRishi03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtUkeRishi03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtUkeRishi03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeRishi03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtUkeRishi03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtUkeRishi03.Location = New System.Drawing.Point(432, 706)
        txtUkeRishi03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtUkeRishi03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtUkeRishi03.Name = "txtUkeRishi03"
        txtUkeRishi03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextContainer, GrapeCity.Win.Input.KeyActions.PrevContainer})
        txtUkeRishi03.Size = New System.Drawing.Size(128, 20)
        txtUkeRishi03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtUkeRishi03.TabIndex = 77
        txtUkeRishi03.Value = Nothing
        '
        'txtKashiAdr03
        '
        txtKashiAdr03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKashiAdr03.ForeColor = System.Drawing.SystemColors.WindowText
        txtKashiAdr03.HighlightText = True
        txtKashiAdr03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKashiAdr03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        txtKashiAdr03.IsScaleChanging = False
        txtKashiAdr03.Location = New System.Drawing.Point(252, 692)
        txtKashiAdr03.MaxLength = 20
        txtKashiAdr03.MaxRow = 2
        txtKashiAdr03.Name = "txtKashiAdr03"
        txtKashiAdr03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()

    End Sub

#End Region

End Class
