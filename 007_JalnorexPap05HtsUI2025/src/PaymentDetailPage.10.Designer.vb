Partial Public Class frmHtsC06x05x05
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        '
        'txtKashiAdr07
        '
        Me.txtKashiAdr07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiAdr07.IsScaleChanging = False
        Me.txtKashiAdr07.Location = New System.Drawing.Point(201, 500)
        Me.txtKashiAdr07.MaxLength = 20
        Me.txtKashiAdr07.MaxRow = 2
        Me.txtKashiAdr07.Name = "txtKashiAdr07"
        Me.txtKashiAdr07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr07.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr07.TabIndex = 52
        Me.txtKashiAdr07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 538)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine19.TabIndex = 2208
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 472)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine20.TabIndex = 2207
        Me.JalnorexLine20.TabStop = False
        '
        'txtKashiName06
        '
        Me.txtKashiName06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName06.HighlightText = True
        Me.txtKashiName06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiName06.IsScaleChanging = False
        Me.txtKashiName06.Location = New System.Drawing.Point(201, 409)
        Me.txtKashiName06.MaxLength = 20
        Me.txtKashiName06.Name = "txtKashiName06"
        Me.txtKashiName06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName06.Size = New System.Drawing.Size(172, 20)
        Me.txtKashiName06.TabIndex = 43
        Me.txtKashiName06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiYoto06
        '
        Me.txtShiYoto06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYoto06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYoto06.HighlightText = True
        Me.txtShiYoto06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYoto06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiYoto06.IsScaleChanging = False
        Me.txtShiYoto06.Location = New System.Drawing.Point(12, 409)
        Me.txtShiYoto06.MaxLength = 20
        Me.txtShiYoto06.Name = "txtShiYoto06"
        Me.txtShiYoto06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYoto06.Size = New System.Drawing.Size(172, 20)
        Me.txtShiYoto06.TabIndex = 41
        Me.txtShiYoto06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiChinshaku06
        '
        Me.txtShiharaiChinshaku06.BackColor = System.Drawing.Color.White
        Me.txtShiharaiChinshaku06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiChinshaku06.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValue
        Me.txtShiharaiChinshaku06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiChinshaku06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiChinshaku06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiChinshaku06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku06.Location = New System.Drawing.Point(564, 428)
        Me.txtShiharaiChinshaku06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiChinshaku06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiChinshaku06.Name = "txtShiharaiChinshaku06"
        Me.txtShiharaiChinshaku06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiharaiChinshaku06.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiChinshaku06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku06.TabIndex = 47
        Me.txtShiharaiChinshaku06.Value = Nothing
        '
        'txtShiYotoAdr06
        '
        Me.txtShiYotoAdr06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYotoAdr06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYotoAdr06.HighlightText = True
        Me.txtShiYotoAdr06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYotoAdr06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiYotoAdr06.IsScaleChanging = False
        Me.txtShiYotoAdr06.Location = New System.Drawing.Point(12, 434)
        Me.txtShiYotoAdr06.MaxLength = 20
        Me.txtShiYotoAdr06.MaxRow = 2
        Me.txtShiYotoAdr06.Name = "txtShiYotoAdr06"
        Me.txtShiYotoAdr06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYotoAdr06.Size = New System.Drawing.Size(172, 36)
        Me.txtShiYotoAdr06.TabIndex = 42
        Me.txtShiYotoAdr06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiBiko06
        '
        Me.txtShiharaiBiko06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko06.HighlightText = True
        Me.txtShiharaiBiko06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiharaiBiko06.IsScaleChanging = False
        Me.txtShiharaiBiko06.Location = New System.Drawing.Point(708, 421)
        Me.txtShiharaiBiko06.MaxLength = 12
        Me.txtShiharaiBiko06.MaxRow = 2
        Me.txtShiharaiBiko06.Name = "txtShiharaiBiko06"
        Me.txtShiharaiBiko06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko06.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko06.TabIndex = 48
        Me.txtShiharaiBiko06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiAdr06
        '
        Me.txtKashiAdr06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiAdr06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiAdr06.HighlightText = True
        Me.txtKashiAdr06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiAdr06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiAdr06.IsScaleChanging = False
        Me.txtKashiAdr06.Location = New System.Drawing.Point(201, 434)
        Me.txtKashiAdr06.MaxLength = 20
        Me.txtKashiAdr06.MaxRow = 2
        Me.txtKashiAdr06.Name = "txtKashiAdr06"
        Me.txtKashiAdr06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr06.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr06.TabIndex = 44
        Me.txtKashiAdr06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 365)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine17.TabIndex = 2198
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine18.Location = New System.Drawing.Point(1, 406)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine18.TabIndex = 2197
        Me.JalnorexLine18.TabStop = False
        '
        'txtKashiName05
        '
        Me.txtKashiName05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName05.HighlightText = True
        Me.txtKashiName05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiName05.IsScaleChanging = False
        Me.txtKashiName05.Location = New System.Drawing.Point(201, 343)
        Me.txtKashiName05.MaxLength = 20
        Me.txtKashiName05.Name = "txtKashiName05"
        Me.txtKashiName05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName05.Size = New System.Drawing.Size(172, 20)
        Me.txtKashiName05.TabIndex = 35
        Me.txtKashiName05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiYoto05
        '
        Me.txtShiYoto05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYoto05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYoto05.HighlightText = True
        Me.txtShiYoto05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYoto05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiYoto05.IsScaleChanging = False
        Me.txtShiYoto05.Location = New System.Drawing.Point(12, 343)
        Me.txtShiYoto05.MaxLength = 20
        Me.txtShiYoto05.Name = "txtShiYoto05"
        Me.txtShiYoto05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYoto05.Size = New System.Drawing.Size(172, 20)
        Me.txtShiYoto05.TabIndex = 33
        Me.txtShiYoto05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiChinshaku05
        '
        Me.txtShiharaiChinshaku05.BackColor = System.Drawing.Color.White
        Me.txtShiharaiChinshaku05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiChinshaku05.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValue
        Me.txtShiharaiChinshaku05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiChinshaku05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiChinshaku05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiChinshaku05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku05.Location = New System.Drawing.Point(564, 363)
        Me.txtShiharaiChinshaku05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiChinshaku05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiChinshaku05.Name = "txtShiharaiChinshaku05"
        Me.txtShiharaiChinshaku05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiharaiChinshaku05.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiChinshaku05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku05.TabIndex = 39
        Me.txtShiharaiChinshaku05.Value = Nothing
        '
        'txtShiYotoAdr05
        '
        Me.txtShiYotoAdr05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYotoAdr05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYotoAdr05.HighlightText = True
        Me.txtShiYotoAdr05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYotoAdr05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiYotoAdr05.IsScaleChanging = False
        Me.txtShiYotoAdr05.Location = New System.Drawing.Point(12, 368)
        Me.txtShiYotoAdr05.MaxLength = 20
        Me.txtShiYotoAdr05.MaxRow = 2
        Me.txtShiYotoAdr05.Name = "txtShiYotoAdr05"
        Me.txtShiYotoAdr05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYotoAdr05.Size = New System.Drawing.Size(172, 36)
        Me.txtShiYotoAdr05.TabIndex = 34
        Me.txtShiYotoAdr05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiBiko05
        '
        Me.txtShiharaiBiko05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko05.HighlightText = True
        Me.txtShiharaiBiko05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiharaiBiko05.IsScaleChanging = False
        Me.txtShiharaiBiko05.Location = New System.Drawing.Point(708, 356)
        Me.txtShiharaiBiko05.MaxLength = 12
        Me.txtShiharaiBiko05.MaxRow = 2
        Me.txtShiharaiBiko05.Name = "txtShiharaiBiko05"
        Me.txtShiharaiBiko05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko05.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko05.TabIndex = 40
        Me.txtShiharaiBiko05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiAdr05
        '
        Me.txtKashiAdr05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiAdr05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiAdr05.HighlightText = True
        Me.txtKashiAdr05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiAdr05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiAdr05.IsScaleChanging = False
        Me.txtKashiAdr05.Location = New System.Drawing.Point(201, 368)
        Me.txtKashiAdr05.MaxLength = 20
        Me.txtKashiAdr05.MaxRow = 2
        Me.txtKashiAdr05.Name = "txtKashiAdr05"
        Me.txtKashiAdr05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr05.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr05.TabIndex = 36
        Me.txtKashiAdr05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 299)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine15.TabIndex = 2188
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine16.Location = New System.Drawing.Point(1, 340)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine16.TabIndex = 2187
        Me.JalnorexLine16.TabStop = False
        '
        'txtKashiName04
        '
        Me.txtKashiName04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName04.HighlightText = True
        Me.txtKashiName04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiName04.IsScaleChanging = False
        Me.txtKashiName04.Location = New System.Drawing.Point(201, 277)
        Me.txtKashiName04.MaxLength = 20
        Me.txtKashiName04.Name = "txtKashiName04"
        Me.txtKashiName04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName04.Size = New System.Drawing.Size(172, 20)
        Me.txtKashiName04.TabIndex = 27
        Me.txtKashiName04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiYoto04
        '
        Me.txtShiYoto04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYoto04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYoto04.HighlightText = True
        Me.txtShiYoto04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYoto04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiYoto04.IsScaleChanging = False
        Me.txtShiYoto04.Location = New System.Drawing.Point(12, 277)
        Me.txtShiYoto04.MaxLength = 20
        Me.txtShiYoto04.Name = "txtShiYoto04"
        Me.txtShiYoto04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYoto04.Size = New System.Drawing.Size(172, 20)
        Me.txtShiYoto04.TabIndex = 25
        Me.txtShiYoto04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiChinshaku04
        '
        Me.txtShiharaiChinshaku04.BackColor = System.Drawing.Color.White
        Me.txtShiharaiChinshaku04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiChinshaku04.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValue
        Me.txtShiharaiChinshaku04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiChinshaku04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiChinshaku04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiChinshaku04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku04.Location = New System.Drawing.Point(564, 295)
        Me.txtShiharaiChinshaku04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiChinshaku04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiChinshaku04.Name = "txtShiharaiChinshaku04"
        Me.txtShiharaiChinshaku04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiharaiChinshaku04.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiChinshaku04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku04.TabIndex = 31
        Me.txtShiharaiChinshaku04.Value = Nothing
        '
        'txtShiYotoAdr04
        '
        Me.txtShiYotoAdr04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYotoAdr04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYotoAdr04.HighlightText = True
        Me.txtShiYotoAdr04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYotoAdr04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiYotoAdr04.IsScaleChanging = False
        Me.txtShiYotoAdr04.Location = New System.Drawing.Point(12, 302)
        Me.txtShiYotoAdr04.MaxLength = 20
        Me.txtShiYotoAdr04.MaxRow = 2
        Me.txtShiYotoAdr04.Name = "txtShiYotoAdr04"
        Me.txtShiYotoAdr04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYotoAdr04.Size = New System.Drawing.Size(172, 36)
        Me.txtShiYotoAdr04.TabIndex = 26
        Me.txtShiYotoAdr04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiBiko04
        '
        Me.txtShiharaiBiko04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko04.HighlightText = True
        Me.txtShiharaiBiko04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiharaiBiko04.IsScaleChanging = False
        Me.txtShiharaiBiko04.Location = New System.Drawing.Point(708, 289)
        Me.txtShiharaiBiko04.MaxLength = 12
        Me.txtShiharaiBiko04.MaxRow = 2
        Me.txtShiharaiBiko04.Name = "txtShiharaiBiko04"
        Me.txtShiharaiBiko04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko04.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko04.TabIndex = 32
        Me.txtShiharaiBiko04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiAdr04
        '
        Me.txtKashiAdr04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiAdr04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiAdr04.HighlightText = True
        Me.txtKashiAdr04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiAdr04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiAdr04.IsScaleChanging = False
        Me.txtKashiAdr04.Location = New System.Drawing.Point(201, 302)
        Me.txtKashiAdr04.MaxLength = 20
        Me.txtKashiAdr04.MaxRow = 2
        Me.txtKashiAdr04.Name = "txtKashiAdr04"
        Me.txtKashiAdr04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr04.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr04.TabIndex = 28
        Me.txtKashiAdr04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 233)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine13.TabIndex = 2178
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 274)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine14.TabIndex = 2177
        Me.JalnorexLine14.TabStop = False
        '
        'txtKashiName03
        '
        Me.txtKashiName03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName03.HighlightText = True
        Me.txtKashiName03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiName03.IsScaleChanging = False
        Me.txtKashiName03.Location = New System.Drawing.Point(200, 211)
        Me.txtKashiName03.MaxLength = 20
        Me.txtKashiName03.Name = "txtKashiName03"
        Me.txtKashiName03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName03.Size = New System.Drawing.Size(172, 20)
        Me.txtKashiName03.TabIndex = 19
        Me.txtKashiName03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiYoto03
        '
        Me.txtShiYoto03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYoto03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYoto03.HighlightText = True
        Me.txtShiYoto03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYoto03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiYoto03.IsScaleChanging = False
        Me.txtShiYoto03.Location = New System.Drawing.Point(12, 211)
        Me.txtShiYoto03.MaxLength = 20
        Me.txtShiYoto03.Name = "txtShiYoto03"
        Me.txtShiYoto03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYoto03.Size = New System.Drawing.Size(172, 20)
        Me.txtShiYoto03.TabIndex = 17
        Me.txtShiYoto03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiChinshaku03
        '
        Me.txtShiharaiChinshaku03.BackColor = System.Drawing.Color.White
        Me.txtShiharaiChinshaku03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiChinshaku03.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValue
        Me.txtShiharaiChinshaku03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiChinshaku03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiChinshaku03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiChinshaku03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku03.Location = New System.Drawing.Point(564, 231)
        Me.txtShiharaiChinshaku03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiChinshaku03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiChinshaku03.Name = "txtShiharaiChinshaku03"
        Me.txtShiharaiChinshaku03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiharaiChinshaku03.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiChinshaku03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku03.TabIndex = 23
        Me.txtShiharaiChinshaku03.Value = Nothing
        '
        'txtShiYotoAdr03
        '
        Me.txtShiYotoAdr03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYotoAdr03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYotoAdr03.HighlightText = True
        Me.txtShiYotoAdr03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYotoAdr03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiYotoAdr03.IsScaleChanging = False
        Me.txtShiYotoAdr03.Location = New System.Drawing.Point(12, 236)
        Me.txtShiYotoAdr03.MaxLength = 20
        Me.txtShiYotoAdr03.MaxRow = 2
        Me.txtShiYotoAdr03.Name = "txtShiYotoAdr03"
        Me.txtShiYotoAdr03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYotoAdr03.Size = New System.Drawing.Size(172, 36)
        Me.txtShiYotoAdr03.TabIndex = 18
        Me.txtShiYotoAdr03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiBiko03
        '
        Me.txtShiharaiBiko03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko03.HighlightText = True
        Me.txtShiharaiBiko03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtShiharaiBiko03.IsScaleChanging = False
        Me.txtShiharaiBiko03.Location = New System.Drawing.Point(708, 223)
        Me.txtShiharaiBiko03.MaxLength = 12
        Me.txtShiharaiBiko03.MaxRow = 2
        Me.txtShiharaiBiko03.Name = "txtShiharaiBiko03"
        Me.txtShiharaiBiko03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko03.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko03.TabIndex = 24
        Me.txtShiharaiBiko03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiAdr03
        '
        Me.txtKashiAdr03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiAdr03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiAdr03.HighlightText = True
        Me.txtKashiAdr03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiAdr03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtKashiAdr03.IsScaleChanging = False
        Me.txtKashiAdr03.Location = New System.Drawing.Point(201, 236)
        Me.txtKashiAdr03.MaxLength = 20
        Me.txtKashiAdr03.MaxRow = 2
        Me.txtKashiAdr03.Name = "txtKashiAdr03"
        Me.txtKashiAdr03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr03.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr03.TabIndex = 20
        Me.txtKashiAdr03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
    End Sub

End Class
