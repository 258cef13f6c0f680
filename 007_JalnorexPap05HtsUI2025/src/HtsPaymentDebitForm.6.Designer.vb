Partial Public Class frmHtsC06x05x04
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtKariName07
        '
        Me.txtKariName07.TabIndex = 38
        Me.txtKariName07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.ReportLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 328)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine13.TabIndex = 2154
        Me.JalnorexLine13.TabStop = False
        '
        'txtShiharaiBiko06
        '
        Me.txtShiharaiBiko06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko06.HighlightText = True
        Me.txtShiharaiBiko06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtShiharaiBiko06.IsScaleChanging = False
        Me.txtShiharaiBiko06.Location = New System.Drawing.Point(704, 290)
        Me.txtShiharaiBiko06.MaxLength = 12
        Me.txtShiharaiBiko06.MaxRow = 2
        Me.txtShiharaiBiko06.Name = "txtShiharaiBiko06"
        Me.txtShiharaiBiko06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko06.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko06.TabIndex = 36
        Me.txtShiharaiBiko06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariireKin06
        '
        Me.txtKariireKin06.BackColor = System.Drawing.Color.White
        Me.txtKariireKin06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariireKin06.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKariireKin06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariireKin06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKariireKin06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariireKin06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin06.Location = New System.Drawing.Point(568, 304)
        Me.txtKariireKin06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariireKin06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariireKin06.Name = "txtKariireKin06"
        Me.txtKariireKin06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtKariireKin06.Size = New System.Drawing.Size(128, 20)
        Me.txtKariireKin06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin06.TabIndex = 35
        Me.txtKariireKin06.Value = Nothing
        '
        'txtShiharaiRishi06
        '
        Me.txtShiharaiRishi06.BackColor = System.Drawing.Color.White
        Me.txtShiharaiRishi06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishi06.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShiharaiRishi06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishi06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishi06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishi06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi06.Location = New System.Drawing.Point(432, 304)
        Me.txtShiharaiRishi06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishi06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishi06.Name = "txtShiharaiRishi06"
        Me.txtShiharaiRishi06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtShiharaiRishi06.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishi06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi06.TabIndex = 34
        Me.txtShiharaiRishi06.Value = Nothing
        '
        'txtKariAdr06
        '
        Me.txtKariAdr06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr06.HighlightText = True
        Me.txtKariAdr06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtKariAdr06.IsScaleChanging = False
        Me.txtKariAdr06.Location = New System.Drawing.Point(252, 290)
        Me.txtKariAdr06.MaxLength = 20
        Me.txtKariAdr06.MaxRow = 2
        Me.txtKariAdr06.Name = "txtKariAdr06"
        Me.txtKariAdr06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr06.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr06.TabIndex = 33
        Me.txtKariAdr06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiKbn06
        '
        Me.txtShiharaiKbn06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiKbn06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiKbn06.HighlightText = True
        Me.txtShiharaiKbn06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiKbn06.Location = New System.Drawing.Point(8, 296)
        Me.txtShiharaiKbn06.MaxLength = 10
        Me.txtShiharaiKbn06.Name = "txtShiharaiKbn06"
        Me.txtShiharaiKbn06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtShiharaiKbn06.Size = New System.Drawing.Size(88, 20)
        Me.txtShiharaiKbn06.TabIndex = 31
        '
        'txtKariName06
        '
        Me.txtKariName06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName06.HighlightText = True
        Me.txtKariName06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtKariName06.IsScaleChanging = False
        Me.txtKariName06.Location = New System.Drawing.Point(104, 290)
        Me.txtKariName06.MaxLength = 16
        Me.txtKariName06.MaxRow = 2
        Me.txtKariName06.Name = "txtKariName06"
        Me.txtKariName06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName06.Size = New System.Drawing.Size(140, 36)
        Me.txtKariName06.TabIndex = 32
        Me.txtKariName06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.ReportLine
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 286)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine12.TabIndex = 2147
        Me.JalnorexLine12.TabStop = False
        '
        'txtShiharaiBiko05
        '
        Me.txtShiharaiBiko05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko05.HighlightText = True
        Me.txtShiharaiBiko05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtShiharaiBiko05.IsScaleChanging = False
        Me.txtShiharaiBiko05.Location = New System.Drawing.Point(704, 248)
        Me.txtShiharaiBiko05.MaxLength = 12
        Me.txtShiharaiBiko05.MaxRow = 2
        Me.txtShiharaiBiko05.Name = "txtShiharaiBiko05"
        Me.txtShiharaiBiko05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko05.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko05.TabIndex = 30
        Me.txtShiharaiBiko05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariireKin05
        '
        Me.txtKariireKin05.BackColor = System.Drawing.Color.White
        Me.txtKariireKin05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariireKin05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKariireKin05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariireKin05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKariireKin05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariireKin05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin05.Location = New System.Drawing.Point(568, 262)
        Me.txtKariireKin05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariireKin05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariireKin05.Name = "txtKariireKin05"
        Me.txtKariireKin05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtKariireKin05.Size = New System.Drawing.Size(128, 20)
        Me.txtKariireKin05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin05.TabIndex = 29
        Me.txtKariireKin05.Value = Nothing
        '
        'txtShiharaiRishi05
        '
        Me.txtShiharaiRishi05.BackColor = System.Drawing.Color.White
        Me.txtShiharaiRishi05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishi05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShiharaiRishi05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishi05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishi05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishi05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi05.Location = New System.Drawing.Point(432, 262)
        Me.txtShiharaiRishi05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishi05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishi05.Name = "txtShiharaiRishi05"
        Me.txtShiharaiRishi05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtShiharaiRishi05.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishi05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi05.TabIndex = 28
        Me.txtShiharaiRishi05.Value = Nothing
        '
        'txtKariAdr05
        '
        Me.txtKariAdr05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr05.HighlightText = True
        Me.txtKariAdr05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtKariAdr05.IsScaleChanging = False
        Me.txtKariAdr05.Location = New System.Drawing.Point(252, 248)
        Me.txtKariAdr05.MaxLength = 20
        Me.txtKariAdr05.MaxRow = 2
        Me.txtKariAdr05.Name = "txtKariAdr05"
        Me.txtKariAdr05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr05.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr05.TabIndex = 27
        Me.txtKariAdr05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiKbn05
        '
        Me.txtShiharaiKbn05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiKbn05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiKbn05.HighlightText = True
        Me.txtShiharaiKbn05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiKbn05.Location = New System.Drawing.Point(8, 254)
        Me.txtShiharaiKbn05.MaxLength = 10
        Me.txtShiharaiKbn05.Name = "txtShiharaiKbn05"
        Me.txtShiharaiKbn05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtShiharaiKbn05.Size = New System.Drawing.Size(88, 20)
        Me.txtShiharaiKbn05.TabIndex = 25
        '
        'txtKariName05
        '
        Me.txtKariName05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName05.HighlightText = True
        Me.txtKariName05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtKariName05.IsScaleChanging = False
        Me.txtKariName05.Location = New System.Drawing.Point(104, 248)
        Me.txtKariName05.MaxLength = 16
        Me.txtKariName05.MaxRow = 2
        Me.txtKariName05.Name = "txtKariName05"
        Me.txtKariName05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName05.Size = New System.Drawing.Size(140, 36)
        Me.txtKariName05.TabIndex = 26
        Me.txtKariName05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.ReportLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 244)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine10.TabIndex = 2140
        Me.JalnorexLine10.TabStop = False
        '
        'txtShiharaiBiko04
        '
        Me.txtShiharaiBiko04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko04.HighlightText = True
        Me.txtShiharaiBiko04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtShiharaiBiko04.IsScaleChanging = False
        Me.txtShiharaiBiko04.Location = New System.Drawing.Point(704, 206)
        Me.txtShiharaiBiko04.MaxLength = 12
        Me.txtShiharaiBiko04.MaxRow = 2
        Me.txtShiharaiBiko04.Name = "txtShiharaiBiko04"
        Me.txtShiharaiBiko04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko04.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko04.TabIndex = 24
        Me.txtShiharaiBiko04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariireKin04
        '
        Me.txtKariireKin04.BackColor = System.Drawing.Color.White
        Me.txtKariireKin04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariireKin04.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKariireKin04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariireKin04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKariireKin04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariireKin04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin04.Location = New System.Drawing.Point(568, 220)
        Me.txtKariireKin04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariireKin04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariireKin04.Name = "txtKariireKin04"
        Me.txtKariireKin04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtKariireKin04.Size = New System.Drawing.Size(128, 20)
        Me.txtKariireKin04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin04.TabIndex = 23
        Me.txtKariireKin04.Value = Nothing
        '
        'txtShiharaiRishi04
        '
        Me.txtShiharaiRishi04.BackColor = System.Drawing.Color.White
        Me.txtShiharaiRishi04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishi04.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShiharaiRishi04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishi04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishi04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishi04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi04.Location = New System.Drawing.Point(432, 220)
        Me.txtShiharaiRishi04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishi04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishi04.Name = "txtShiharaiRishi04"
        Me.txtShiharaiRishi04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtShiharaiRishi04.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishi04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi04.TabIndex = 22
        Me.txtShiharaiRishi04.Value = Nothing
        '
        'txtKariAdr04
        '
        Me.txtKariAdr04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr04.HighlightText = True
        Me.txtKariAdr04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtKariAdr04.IsScaleChanging = False
        Me.txtKariAdr04.Location = New System.Drawing.Point(252, 206)
        Me.txtKariAdr04.MaxLength = 20
        Me.txtKariAdr04.MaxRow = 2
        Me.txtKariAdr04.Name = "txtKariAdr04"
        Me.txtKariAdr04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr04.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr04.TabIndex = 21
        Me.txtKariAdr04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiKbn04
        '
        Me.txtShiharaiKbn04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiKbn04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiKbn04.HighlightText = True
        Me.txtShiharaiKbn04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiKbn04.Location = New System.Drawing.Point(8, 212)
        Me.txtShiharaiKbn04.MaxLength = 10
        Me.txtShiharaiKbn04.Name = "txtShiharaiKbn04"
        Me.txtShiharaiKbn04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtShiharaiKbn04.Size = New System.Drawing.Size(88, 20)
        Me.txtShiharaiKbn04.TabIndex = 19
        '
        'txtKariName04
        '
        Me.txtKariName04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName04.HighlightText = True
        Me.txtKariName04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtKariName04.IsScaleChanging = False
        Me.txtKariName04.Location = New System.Drawing.Point(104, 206)
        Me.txtKariName04.MaxLength = 16
        Me.txtKariName04.MaxRow = 2
        Me.txtKariName04.Name = "txtKariName04"
        Me.txtKariName04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName04.Size = New System.Drawing.Size(140, 36)
        Me.txtKariName04.TabIndex = 20
        Me.txtKariName04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.ReportLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 202)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine9.TabIndex = 2133
        Me.JalnorexLine9.TabStop = False
        '
        'txtShiharaiBiko03
        '
        Me.txtShiharaiBiko03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko03.HighlightText = True
        Me.txtShiharaiBiko03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtShiharaiBiko03.IsScaleChanging = False
        Me.txtShiharaiBiko03.Location = New System.Drawing.Point(704, 164)
        Me.txtShiharaiBiko03.MaxLength = 12
        Me.txtShiharaiBiko03.MaxRow = 2
        Me.txtShiharaiBiko03.Name = "txtShiharaiBiko03"
        Me.txtShiharaiBiko03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko03.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko03.TabIndex = 18
        Me.txtShiharaiBiko03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariireKin03
        '
        Me.txtKariireKin03.BackColor = System.Drawing.Color.White
        Me.txtKariireKin03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariireKin03.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKariireKin03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariireKin03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKariireKin03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariireKin03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin03.Location = New System.Drawing.Point(568, 178)
        Me.txtKariireKin03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariireKin03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariireKin03.Name = "txtKariireKin03"
        Me.txtKariireKin03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtKariireKin03.Size = New System.Drawing.Size(128, 20)
        Me.txtKariireKin03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin03.TabIndex = 17
        Me.txtKariireKin03.Value = Nothing
        '
        'txtShiharaiRishi03
        '
        Me.txtShiharaiRishi03.BackColor = System.Drawing.Color.White
        Me.txtShiharaiRishi03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishi03.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShiharaiRishi03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishi03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishi03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishi03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi03.Location = New System.Drawing.Point(432, 178)
        Me.txtShiharaiRishi03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishi03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishi03.Name = "txtShiharaiRishi03"
        Me.txtShiharaiRishi03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DownFocus, GrapeCity.Win.Input.KeyActions.UpFocus})
        Me.txtShiharaiRishi03.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishi03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi03.TabIndex = 16
        Me.txtShiharaiRishi03.Value = Nothing
        '
        'txtKariAdr03
        '
        Me.txtKariAdr03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr03.HighlightText = True
        Me.txtKariAdr03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtKariAdr03.IsScaleChanging = False
        Me.txtKariAdr03.Location = New System.Drawing.Point(252, 164)
        Me.txtKariAdr03.MaxLength = 20
        Me.txtKariAdr03.MaxRow = 2
        Me.txtKariAdr03.Name = "txtKariAdr03"
        Me.txtKariAdr03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr03.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr03.TabIndex = 15
        Me.txtKariAdr03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiKbn03
        '
        Me.txtShiharaiKbn03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
