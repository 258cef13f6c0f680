Partial Public Class frmHtsC06x05x05
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShiharaiFrom01
        '
        Me.txtShiharaiFrom01.ButtonWidth = 14
        Me.txtShiharaiFrom01.Day = 0
        Me.txtShiharaiFrom01.DefaultValue = New Date(CType(0, Long))
        Me.txtShiharaiFrom01.Era = "令和"
        Me.txtShiharaiFrom01.EraNumber = 5
        Me.txtShiharaiFrom01.EraRangeDate = New Date(CType(0, Long))
        Me.txtShiharaiFrom01.EraSetting = True
        Me.txtShiharaiFrom01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiFrom01.Location = New System.Drawing.Point(390, 85)
        Me.txtShiharaiFrom01.Month = 0
        Me.txtShiharaiFrom01.Name = "txtShiharaiFrom01"
        Me.txtShiharaiFrom01.Size = New System.Drawing.Size(157, 23)
        Me.txtShiharaiFrom01.TabIndex = 5
        Me.txtShiharaiFrom01.Value = New Date(CType(0, Long))
        Me.txtShiharaiFrom01.Year = 0
        '
        'lblEn2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance1
        Me.lblEn2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(682, 846)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(14, 16)
        Me.lblEn2.TabIndex = 2397
        Me.lblEn2.Text = "円"
        '
        'lblEn1
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance13
        Me.lblEn1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(682, 78)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(14, 16)
        Me.lblEn1.TabIndex = 2396
        Me.lblEn1.Text = "円"
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine70.Location = New System.Drawing.Point(0, 695)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine70.TabIndex = 2395
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine66.LineWidth = 2
        Me.JalnorexLine66.Location = New System.Drawing.Point(428, 1534)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(396, 2)
        Me.JalnorexLine66.TabIndex = 2393
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine67.Location = New System.Drawing.Point(0, 1535)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine67.TabIndex = 2392
        Me.JalnorexLine67.TabStop = False
        '
        'NumberLabel02
        '
        Appearance298.TextHAlignAsString = "Center"
        Appearance298.TextVAlignAsString = "Middle"
        Me.NumberLabel02.Appearance = Appearance298
        Me.NumberLabel02.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel02.Location = New System.Drawing.Point(533, 1508)
        Me.NumberLabel02.Name = "lblNo02"
        Me.NumberLabel02.Size = New System.Drawing.Size(20, 26)
        Me.NumberLabel02.TabIndex = 2383
        Me.NumberLabel02.Text = "②"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine56.Location = New System.Drawing.Point(701, 1505)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(122, 29)
        Me.JalnorexLine56.TabIndex = 2382
        Me.JalnorexLine56.TabStop = False
        '
        'txtUketoriKinTotal
        '
        Me.txtUketoriKinTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUketoriKinTotal.CalculateValue = 0
        Me.txtUketoriKinTotal.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmptyValue
        Me.txtUketoriKinTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKinTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKinTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUketoriKinTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKinTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKinTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUketoriKinTotal.Location = New System.Drawing.Point(565, 1510)
        Me.txtUketoriKinTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKinTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKinTotal.Name = "txtUketoriKinTotal"
        Me.txtUketoriKinTotal.ReadOnly = True
        Me.txtUketoriKinTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKinTotal.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKinTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKinTotal.TabIndex = 0
        Me.txtUketoriKinTotal.TabStop = False
        Me.txtUketoriKinTotal.Value = Nothing
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine57.Location = New System.Drawing.Point(1, 1504)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine57.TabIndex = 2379
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tate
        Me.JalnorexLine58.Location = New System.Drawing.Point(700, 794)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 740)
        Me.JalnorexLine58.TabIndex = 2378
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tate
        Me.JalnorexLine59.Location = New System.Drawing.Point(556, 794)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 740)
        Me.JalnorexLine59.TabIndex = 2377
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tate
        Me.JalnorexLine60.Location = New System.Drawing.Point(380, 794)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 710)
        Me.JalnorexLine60.TabIndex = 2376
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tate
        Me.JalnorexLine61.Location = New System.Drawing.Point(192, 794)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 710)
        Me.JalnorexLine61.TabIndex = 2375
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tate
        Me.JalnorexLine62.LineWidth = 2
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 952)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(2, 584)
        Me.JalnorexLine62.TabIndex = 2374
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 1463)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine54.TabIndex = 2373
        Me.JalnorexLine54.TabStop = False
        '
        'txtKariName10
        '
        Me.txtKariName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName10.HighlightText = True
        Me.txtKariName10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtKariName10.IsScaleChanging = False
        Me.txtKariName10.Location = New System.Drawing.Point(201, 1441)
        Me.txtKariName10.MaxLength = 20
        Me.txtKariName10.Name = "txtKariName10"
        Me.txtKariName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName10.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName10.TabIndex = 156
        Me.txtKariName10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeYoto10
        '
        Me.txtUkeYoto10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto10.HighlightText = True
        Me.txtUkeYoto10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUkeYoto10.IsScaleChanging = False
        Me.txtUkeYoto10.Location = New System.Drawing.Point(12, 1441)
        Me.txtUkeYoto10.MaxLength = 20
        Me.txtUkeYoto10.Name = "txtUkeYoto10"
        Me.txtUkeYoto10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto10.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto10.TabIndex = 154
        Me.txtUkeYoto10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriKin10
        '
        Me.txtUketoriKin10.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin10.CalculateValue = 0
        Me.txtUketoriKin10.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmptyValue
        Me.txtUketoriKin10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin10.Location = New System.Drawing.Point(564, 1461)
        Me.txtUketoriKin10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin10.Name = "txtUketoriKin10"
        Me.txtUketoriKin10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin10.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin10.TabIndex = 160
        Me.txtUketoriKin10.Value = Nothing
        '
        'txtUkeYotoAdr10
        '
        Me.txtUkeYotoAdr10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr10.HighlightText = True
        Me.txtUkeYotoAdr10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUkeYotoAdr10.IsScaleChanging = False
        Me.txtUkeYotoAdr10.Location = New System.Drawing.Point(12, 1466)
        Me.txtUkeYotoAdr10.MaxLength = 20
        Me.txtUkeYotoAdr10.MaxRow = 2
        Me.txtUkeYotoAdr10.Name = "txtUkeYotoAdr10"
        Me.txtUkeYotoAdr10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr10.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr10.TabIndex = 155
        Me.txtUkeYotoAdr10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriBiko10
        '
        Me.txtUketoriBiko10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko10.HighlightText = True
        Me.txtUketoriBiko10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUketoriBiko10.IsScaleChanging = False
        Me.txtUketoriBiko10.Location = New System.Drawing.Point(708, 1453)
        Me.txtUketoriBiko10.MaxLength = 12
        Me.txtUketoriBiko10.MaxRow = 2
        Me.txtUketoriBiko10.Name = "txtUketoriBiko10"
        Me.txtUketoriBiko10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko10.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko10.TabIndex = 161
        Me.txtUketoriBiko10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariAdr10
        '
        Me.txtKariAdr10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr10.HighlightText = True
        Me.txtKariAdr10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtKariAdr10.IsScaleChanging = False
        Me.txtKariAdr10.Location = New System.Drawing.Point(201, 1466)
        Me.txtKariAdr10.MaxLength = 20
        Me.txtKariAdr10.MaxRow = 2
        Me.txtKariAdr10.Name = "txtKariAdr10"
        Me.txtKariAdr10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr10.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr10.TabIndex = 157
        Me.txtKariAdr10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 1438)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine55.TabIndex = 2364
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 1397)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine41.TabIndex = 2363
        Me.JalnorexLine41.TabStop = False
        '
        'txtKariName09
        '
        Me.txtKariName09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName09.HighlightText = True
        Me.txtKariName09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName09.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtKariName09.IsScaleChanging = False
        Me.txtKariName09.Location = New System.Drawing.Point(201, 1375)
        Me.txtKariName09.MaxLength = 20
        Me.txtKariName09.Name = "txtKariName09"
        Me.txtKariName09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName09.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName09.TabIndex = 148
        Me.txtKariName09.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeYoto09
        '
        Me.txtUkeYoto09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto09.HighlightText = True
        Me.txtUkeYoto09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto09.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUkeYoto09.IsScaleChanging = False
        Me.txtUkeYoto09.Location = New System.Drawing.Point(12, 1375)
        Me.txtUkeYoto09.MaxLength = 20
        Me.txtUkeYoto09.Name = "txtUkeYoto09"
        Me.txtUkeYoto09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto09.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto09.TabIndex = 146
        Me.txtUkeYoto09.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriKin09
        '
        Me.txtUketoriKin09.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin09.CalculateValue = 0
        Me.txtUketoriKin09.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmptyValue
        Me.txtUketoriKin09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin09.Location = New System.Drawing.Point(564, 1395)
        Me.txtUketoriKin09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin09.Name = "txtUketoriKin09"
        Me.txtUketoriKin09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin09.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin09.TabIndex = 152
        Me.txtUketoriKin09.Value = Nothing
        '
        'txtUkeYotoAdr09
        '
        Me.txtUkeYotoAdr09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr09.HighlightText = True
        Me.txtUkeYotoAdr09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr09.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUkeYotoAdr09.IsScaleChanging = False
        Me.txtUkeYotoAdr09.Location = New System.Drawing.Point(12, 1400)
        Me.txtUkeYotoAdr09.MaxLength = 20
        Me.txtUkeYotoAdr09.MaxRow = 2
        Me.txtUkeYotoAdr09.Name = "txtUkeYotoAdr09"
        Me.txtUkeYotoAdr09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr09.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr09.TabIndex = 147
        Me.txtUkeYotoAdr09.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriBiko09
        '
        Me.txtUketoriBiko09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko09.HighlightText = True
        Me.txtUketoriBiko09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko09.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUketoriBiko09.IsScaleChanging = False
        Me.txtUketoriBiko09.Location = New System.Drawing.Point(708, 1387)
        Me.txtUketoriBiko09.MaxLength = 12
        Me.txtUketoriBiko09.MaxRow = 2
        Me.txtUketoriBiko09.Name = "txtUketoriBiko09"
        Me.txtUketoriBiko09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko09.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko09.TabIndex = 153
        Me.txtUketoriBiko09.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariAdr09
        '
        Me.txtKariAdr09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr09.HighlightText = True
        Me.txtKariAdr09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr09.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtKariAdr09.IsScaleChanging = False
        Me.txtKariAdr09.Location = New System.Drawing.Point(201, 1400)
        Me.txtKariAdr09.MaxLength = 20
        Me.txtKariAdr09.MaxRow = 2
        Me.txtKariAdr09.Name = "txtKariAdr09"
        Me.txtKariAdr09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr09.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr09.TabIndex = 149
        Me.txtKariAdr09.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 1331)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine42.TabIndex = 2354
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 1372)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine43.TabIndex = 2353
        Me.JalnorexLine43.TabStop = False
        '
        'txtKariName08
        '
        Me.txtKariName08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName08.HighlightText = True
        Me.txtKariName08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName08.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtKariName08.IsScaleChanging = False
        Me.txtKariName08.Location = New System.Drawing.Point(200, 1309)
        Me.txtKariName08.MaxLength = 20
        Me.txtKariName08.Name = "txtKariName08"
        Me.txtKariName08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName08.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName08.TabIndex = 140
        Me.txtKariName08.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeYoto08
        '
        Me.txtUkeYoto08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto08.HighlightText = True
        Me.txtUkeYoto08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto08.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUkeYoto08.IsScaleChanging = False
        Me.txtUkeYoto08.Location = New System.Drawing.Point(12, 1309)
        Me.txtUkeYoto08.MaxLength = 20
        Me.txtUkeYoto08.Name = "txtUkeYoto08"
        Me.txtUkeYoto08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto08.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto08.TabIndex = 138
        Me.txtUkeYoto08.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriKin08
        '
        Me.txtUketoriKin08.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin08.CalculateValue = 0
        Me.txtUketoriKin08.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmptyValue
        Me.txtUketoriKin08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin08.Location = New System.Drawing.Point(564, 1329)
        Me.txtUketoriKin08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin08.Name = "txtUketoriKin08"
        Me.txtUketoriKin08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin08.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin08.TabIndex = 144
        Me.txtUketoriKin08.Value = Nothing
        '
        'txtUkeYotoAdr08
        '
        Me.txtUkeYotoAdr08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr08.HighlightText = True
        Me.txtUkeYotoAdr08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr08.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUkeYotoAdr08.IsScaleChanging = False
        Me.txtUkeYotoAdr08.Location = New System.Drawing.Point(12, 1334)
        Me.txtUkeYotoAdr08.MaxLength = 20
        Me.txtUkeYotoAdr08.MaxRow = 2
        Me.txtUkeYotoAdr08.Name = "txtUkeYotoAdr08"
        Me.txtUkeYotoAdr08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr08.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr08.TabIndex = 139
        Me.txtUkeYotoAdr08.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriBiko08
        '
        Me.txtUketoriBiko08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko08.HighlightText = True
        Me.txtUketoriBiko08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko08.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtUketoriBiko08.IsScaleChanging = False
        Me.txtUketoriBiko08.Location = New System.Drawing.Point(708, 1322)
        Me.txtUketoriBiko08.MaxLength = 12
        Me.txtUketoriBiko08.MaxRow = 2
        Me.txtUketoriBiko08.Name = "txtUketoriBiko08"
        Me.txtUketoriBiko08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko08.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko08.TabIndex = 145
        Me.txtUketoriBiko08.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariAdr08
        '
        Me.txtKariAdr08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr08.HighlightText = True
        Me.txtKariAdr08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr08.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtKariAdr08.IsScaleChanging = False
        Me.txtKariAdr08.Location = New System.Drawing.Point(200, 1334)
        Me.txtKariAdr08.MaxLength = 20
        Me.txtKariAdr08.MaxRow = 2
        Me.txtKariAdr08.Name = "txtKariAdr08"
        Me.txtKariAdr08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr08.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr08.TabIndex = 141
        Me.txtKariAdr08.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 1265)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine48.TabIndex = 2344
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedRow
    End Sub
End Class
