Partial Public Class frmHtsC06x05x05
	Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 167)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine10.TabIndex = 2168
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(1, 208)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine12.TabIndex = 2167
        Me.JalnorexLine12.TabStop = False
        '
        'txtKashiName02
        '
        Me.txtKashiName02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName02.HighlightText = True
        Me.txtKashiName02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtKashiName02.IsScaleChanging = False
        Me.txtKashiName02.Location = New System.Drawing.Point(200, 145)
        Me.txtKashiName02.MaxLength = 20
        Me.txtKashiName02.Name = "txtKashiName02"
        Me.txtKashiName02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName02.Size = New System.Drawing.Size(172, 20)
        Me.txtKashiName02.TabIndex = 11
        Me.txtKashiName02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiYoto02
        '
        Me.txtShiYoto02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYoto02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYoto02.HighlightText = True
        Me.txtShiYoto02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYoto02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtShiYoto02.IsScaleChanging = False
        Me.txtShiYoto02.Location = New System.Drawing.Point(12, 145)
        Me.txtShiYoto02.MaxLength = 20
        Me.txtShiYoto02.Name = "txtShiYoto02"
        Me.txtShiYoto02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYoto02.Size = New System.Drawing.Size(172, 20)
        Me.txtShiYoto02.TabIndex = 9
        Me.txtShiYoto02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiChinshaku02
        '
        Me.txtShiharaiChinshaku02.BackColor = System.Drawing.Color.White
        Me.txtShiharaiChinshaku02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiChinshaku02.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtShiharaiChinshaku02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiChinshaku02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiChinshaku02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiChinshaku02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku02.Location = New System.Drawing.Point(564, 165)
        Me.txtShiharaiChinshaku02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiChinshaku02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiChinshaku02.Name = "txtShiharaiChinshaku02"
        Me.txtShiharaiChinshaku02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiharaiChinshaku02.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiChinshaku02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku02.TabIndex = 15
        Me.txtShiharaiChinshaku02.Value = Nothing
        '
        'txtShiYotoAdr02
        '
        Me.txtShiYotoAdr02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYotoAdr02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYotoAdr02.HighlightText = True
        Me.txtShiYotoAdr02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYotoAdr02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtShiYotoAdr02.IsScaleChanging = False
        Me.txtShiYotoAdr02.Location = New System.Drawing.Point(12, 170)
        Me.txtShiYotoAdr02.MaxLength = 20
        Me.txtShiYotoAdr02.MaxRow = 2
        Me.txtShiYotoAdr02.Name = "txtShiYotoAdr02"
        Me.txtShiYotoAdr02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYotoAdr02.Size = New System.Drawing.Size(172, 36)
        Me.txtShiYotoAdr02.TabIndex = 10
        Me.txtShiYotoAdr02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiBiko02
        '
        Me.txtShiharaiBiko02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko02.HighlightText = True
        Me.txtShiharaiBiko02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtShiharaiBiko02.IsScaleChanging = False
        Me.txtShiharaiBiko02.Location = New System.Drawing.Point(708, 157)
        Me.txtShiharaiBiko02.MaxLength = 12
        Me.txtShiharaiBiko02.MaxRow = 2
        Me.txtShiharaiBiko02.Name = "txtShiharaiBiko02"
        Me.txtShiharaiBiko02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko02.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko02.TabIndex = 16
        Me.txtShiharaiBiko02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiAdr02
        '
        Me.txtKashiAdr02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiAdr02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiAdr02.HighlightText = True
        Me.txtKashiAdr02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiAdr02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtKashiAdr02.IsScaleChanging = False
        Me.txtKashiAdr02.Location = New System.Drawing.Point(201, 170)
        Me.txtKashiAdr02.MaxLength = 20
        Me.txtKashiAdr02.MaxRow = 2
        Me.txtKashiAdr02.Name = "txtKashiAdr02"
        Me.txtKashiAdr02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr02.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr02.TabIndex = 12
        Me.txtKashiAdr02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'lblKashiNushiName
        '
        Appearance155.TextHAlignAsString = "Center"
        Appearance155.TextVAlignAsString = "Middle"
        Me.lblKashiNushiName.Appearance = Appearance155
        Me.lblKashiNushiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKashiNushiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKashiNushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiNushiName.JustifyFull = True
        Me.lblKashiNushiName.Location = New System.Drawing.Point(196, 32)
        Me.lblKashiNushiName.Name = "lblKashiNushiName"
        Me.lblKashiNushiName.Size = New System.Drawing.Size(180, 18)
        Me.lblKashiNushiName.TabIndex = 2158
        Me.lblKashiNushiName.Text = "貸主の氏名又は名称"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 101)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine9.TabIndex = 2157
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 142)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine8.TabIndex = 2156
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(700, 28)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 740)
        Me.JalnorexLine7.TabIndex = 2155
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(556, 28)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 740)
        Me.JalnorexLine4.TabIndex = 2154
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(380, 28)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 708)
        Me.JalnorexLine3.TabIndex = 2153
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(192, 28)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 708)
        Me.JalnorexLine2.TabIndex = 2152
        Me.JalnorexLine2.TabStop = False
        '
        'txtKashiName01
        '
        Me.txtKashiName01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName01.HighlightText = True
        Me.txtKashiName01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtKashiName01.IsScaleChanging = False
        Me.txtKashiName01.Location = New System.Drawing.Point(200, 79)
        Me.txtKashiName01.MaxLength = 20
        Me.txtKashiName01.Name = "txtKashiName01"
        Me.txtKashiName01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName01.Size = New System.Drawing.Size(172, 20)
        Me.txtKashiName01.TabIndex = 3
        Me.txtKashiName01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiYoto01
        '
        Me.txtShiYoto01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYoto01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYoto01.HighlightText = True
        Me.txtShiYoto01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYoto01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtShiYoto01.IsScaleChanging = False
        Me.txtShiYoto01.Location = New System.Drawing.Point(12, 80)
        Me.txtShiYoto01.MaxLength = 20
        Me.txtShiYoto01.Name = "txtShiYoto01"
        Me.txtShiYoto01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYoto01.Size = New System.Drawing.Size(172, 20)
        Me.txtShiYoto01.TabIndex = 1
        Me.txtShiYoto01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiChinshaku01
        '
        Me.txtShiharaiChinshaku01.BackColor = System.Drawing.Color.White
        Me.txtShiharaiChinshaku01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiChinshaku01.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtShiharaiChinshaku01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiChinshaku01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiChinshaku01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiChinshaku01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiChinshaku01.Location = New System.Drawing.Point(564, 99)
        Me.txtShiharaiChinshaku01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiChinshaku01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiChinshaku01.Name = "txtShiharaiChinshaku01"
        Me.txtShiharaiChinshaku01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiharaiChinshaku01.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiChinshaku01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshaku01.TabIndex = 7
        Me.txtShiharaiChinshaku01.Value = Nothing
        '
        'txtShiYotoAdr01
        '
        Me.txtShiYotoAdr01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiYotoAdr01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiYotoAdr01.HighlightText = True
        Me.txtShiYotoAdr01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiYotoAdr01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtShiYotoAdr01.IsScaleChanging = False
        Me.txtShiYotoAdr01.Location = New System.Drawing.Point(12, 104)
        Me.txtShiYotoAdr01.MaxLength = 20
        Me.txtShiYotoAdr01.MaxRow = 2
        Me.txtShiYotoAdr01.Name = "txtShiYotoAdr01"
        Me.txtShiYotoAdr01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiYotoAdr01.Size = New System.Drawing.Size(172, 36)
        Me.txtShiYotoAdr01.TabIndex = 2
        Me.txtShiYotoAdr01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiBiko01
        '
        Me.txtShiharaiBiko01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko01.HighlightText = True
        Me.txtShiharaiBiko01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtShiharaiBiko01.IsScaleChanging = False
        Me.txtShiharaiBiko01.Location = New System.Drawing.Point(708, 91)
        Me.txtShiharaiBiko01.MaxLength = 12
        Me.txtShiharaiBiko01.MaxRow = 2
        Me.txtShiharaiBiko01.Name = "txtShiharaiBiko01"
        Me.txtShiharaiBiko01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko01.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko01.TabIndex = 8
        Me.txtShiharaiBiko01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiAdr01
        '
        Me.txtKashiAdr01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiAdr01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiAdr01.HighlightText = True
        Me.txtKashiAdr01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiAdr01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Active
        Me.txtKashiAdr01.IsScaleChanging = False
        Me.txtKashiAdr01.Location = New System.Drawing.Point(200, 104)
        Me.txtKashiAdr01.MaxLength = 20
        Me.txtKashiAdr01.MaxRow = 2
        Me.txtKashiAdr01.Name = "txtKashiAdr01"
        Me.txtKashiAdr01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr01.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr01.TabIndex = 4
        Me.txtKashiAdr01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 76)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine6.TabIndex = 2134
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 52)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine5.TabIndex = 2133
        Me.JalnorexLine5.TabStop = False
        '
        'lblShiharaiBiko
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblShiharaiBiko.Appearance = Appearance171
        Me.lblShiharaiBiko.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharaiBiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharaiBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiBiko.JustifyFull = True
        Me.lblShiharaiBiko.Location = New System.Drawing.Point(708, 32)
        Me.lblShiharaiBiko.Name = "lblShiharaiBiko"
        Me.lblShiharaiBiko.Size = New System.Drawing.Size(112, 42)
        Me.lblShiharaiBiko.TabIndex = 2132
        Me.lblShiharaiBiko.Text = "備考"
        '
        'llblShiharaiKin
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.llblShiharaiKin.Appearance = Appearance172
        Me.llblShiharaiKin.BackColorInternal = System.Drawing.Color.Transparent
        Me.llblShiharaiKin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.llblShiharaiKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.llblShiharaiKin.JustifyFull = True
        Me.llblShiharaiKin.Location = New System.Drawing.Point(564, 32)
        Me.llblShiharaiKin.Name = "llblShiharaiKin"
        Me.llblShiharaiKin.Size = New System.Drawing.Size(132, 42)
        Me.llblShiharaiKin.TabIndex = 2131
        Me.llblShiharaiKin.Text = "期中の支払賃借料"
        '
        'llblShiharaiKikan
        '
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.llblShiharaiKikan.Appearance = Appearance173
        Me.llblShiharaiKikan.BackColorInternal = System.Drawing.Color.Transparent
        Me.llblShiharaiKikan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.llblShiharaiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.llblShiharaiKikan.JustifyFull = True
        Me.llblShiharaiKikan.Location = New System.Drawing.Point(388, 32)
        Me.llblShiharaiKikan.Name = "llblShiharaiKikan"
        Me.llblShiharaiKikan.Size = New System.Drawing.Size(164, 42)
        Me.llblShiharaiKikan.TabIndex = 2130
        Me.llblShiharaiKikan.Text = "契約期間"
        '
        'lblKashiNushiAdr
        '
        Appearance174.TextHAlignAsString = "Center"
        Appearance174.TextVAlignAsString = "Middle"
        Me.lblKashiNushiAdr.Appearance = Appearance174
        Me.lblKashiNushiAdr.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKashiNushiAdr.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKashiNushiAdr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiNushiAdr.JustifyFull = True
        Me.lblKashiNushiAdr.Location = New System.Drawing.Point(200, 56)
        Me.lblKashiNushiAdr.Name = "lblKashiNushiAdr"
        Me.lblKashiNushiAdr.Size = New System.Drawing.Size(176, 18)
        Me.lblKashiNushiAdr.TabIndex = 2129
        Me.lblKashiNushiAdr.Text = "住所又は所在地"
        '
        'PaymentAddressLabel
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.PaymentAddressLabel.Appearance = Appearance175
        Me.PaymentAddressLabel.BackColorInternal = System.Drawing.Color.Transparent
        Me.PaymentAddressLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PaymentAddressLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PaymentAddressLabel.JustifyFull = True
        Me.PaymentAddressLabel.Location = New System.Drawing.Point(8, 56)
        Me.PaymentAddressLabel.Name = "PaymentAddressLabel"
        Me.PaymentAddressLabel.Size = New System.Drawing.Size(180, 18)
        Me.PaymentAddressLabel.TabIndex = 2128
        Me.PaymentAddressLabel.Text = "所在地"
        '
        'PaymentPurposeLabel
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.PaymentPurposeLabel.Appearance = Appearance176
        Me.PaymentPurposeLabel.BackColorInternal = System.Drawing.Color.Transparent
        Me.PaymentPurposeLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PaymentPurposeLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PaymentPurposeLabel.Location = New System.Drawing.Point(8, 30)
        Me.PaymentPurposeLabel.Name = "PaymentPurposeLabel"
        Me.PaymentPurposeLabel.Size = New System.Drawing.Size(180, 22)
        Me.PaymentPurposeLabel.TabIndex = 2127
        Me.PaymentPurposeLabel.Text = "土地の用途又は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "家屋の用途若しくは名称"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 28)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine45.TabIndex = 2121
        Me.JalnorexLine45.TabStop = False
        '
        'lblShiharai
        '
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblShiharai.Appearance = Appearance177
        Me.lblShiharai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharai.Location = New System.Drawing.Point(12, 4)
        Me.lblShiharai.Name = "lblShiharai"
        Me.lblShiharai.Size = New System.Drawing.Size(796, 22)
        Me.lblShiharai.TabIndex = 2119
        Me.lblShiharai.Text = "　支　　払　　賃　　借　　料　"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(2, 1044)
        Me.JalnorexLine21.TabIndex = 1981
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(-4, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 682)
        Me.JalnorexLine11.TabIndex = 1980
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 1536)
        Me.JalnorexLine92.TabIndex = 1426
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine1.TabIndex = 1176
        Me.JalnorexLine1.TabStop = False
        '
        'lblUketoriTotal
        '
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblUketoriTotal.Appearance = Appearance178
        Me.lblUketoriTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUketoriTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUketoriTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUketoriTotal.Location = New System.Drawing.Point(5, 1508)
        Me.lblUketoriTotal.Name = "lblUketoriTotal"
        Me.lblUketoriTotal.Size = New System.Drawing.Size(524, 26)
        Me.lblUketoriTotal.TabIndex = 2380
        Me.lblUketoriTotal.Text = "計"
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(376, 20)
        Me.lblFrmTitle.TabIndex = 976
        Me.lblFrmTitle.Text = "第六号様式別表五の五　純支払賃借料に関する明細書"
        '
        'pnlChinshakuCalc
        '
        Me.pnlChinshakuCalc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlChinshakuCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlChinshakuCalc.Controls.Add(Me.JalnorexLine64)
        Me.pnlChinshakuCalc.Controls.Add(Me.lblChinshakuCalc)
        Me.pnlChinshakuCalc.Controls.Add(Me.lblNo03)
        Me.pnlChinshakuCalc.Controls.Add(Me.JalnorexLine65)
        Me.pnlChinshakuCalc.Controls.Add(Me.JalnorexLine68)
        Me.pnlChinshakuCalc.Controls.Add(Me.JalnorexLine69)
        Me.pnlChinshakuCalc.Controls.Add(Me.txtChinshakuCalc)
        Me.pnlChinshakuCalc.Controls.Add(Me.JalnorexLine63)
        Me.pnlChinshakuCalc.Controls.Add(Me.JalnorexLine33)
        Me.pnlChinshakuCalc.Controls.Add(Me.JalnorexLine71)
        Me.pnlChinshakuCalc.Location = New System.Drawing.Point(4, 444)
        Me.pnlChinshakuCalc.Name = "pnlChinshakuCalc"
        Me.pnlChinshakuCalc.Size = New System.Drawing.Size(432, 34)
        Me.pnlChinshakuCalc.TabIndex = 163
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.LineWidth = 2
        Me.JalnorexLine64.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(2, 33)
        Me.JalnorexLine64.TabIndex = 2304
        Me.JalnorexLine64.TabStop = False
        '
        'lblChinshakuCalc
        '
        Appearance183.TextHAlignAsString = "Center"
        Appearance183.TextVAlignAsString = "Middle"
        Me.lblChinshakuCalc.Appearance = Appearance183
        Me.lblChinshakuCalc.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChinshakuCalc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChinshakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChinshakuCalc.Location = New System.Drawing.Point(8, 4)
        Me.lblChinshakuCalc.Name = "lblChinshakuCalc"
        Me.lblChinshakuCalc.Size = New System.Drawing.Size(256, 26)
        Me.lblChinshakuCalc.TabIndex = 2303
        Me.lblChinshakuCalc.Text = "純支払賃借料の計算 ( ①－② )"
        '
        'lblNo03
        '
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblNo03.Appearance = Appearance179
        Me.lblNo03.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo03.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo03.Location = New System.Drawing.Point(268, 4)
        Me.lblNo03.Name = "lblNo03"
        Me.lblNo03.Size = New System.Drawing.Size(20, 26)
        Me.lblNo03.TabIndex = 2302
        Me.lblNo03.Text = "③"
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(292, 0)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine65.TabIndex = 2301
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine68.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine68.TabIndex = 2297
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.LineWidth = 2
    End Sub

End Class
