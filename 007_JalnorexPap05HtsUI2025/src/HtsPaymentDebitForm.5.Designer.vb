Partial Class frmHtsC06x05x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKashiAdr03
        '
        Me.txtKashiAdr03.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr03.TabIndex = 76
        Me.txtKashiAdr03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeKbn03
        '
        Me.txtUkeKbn03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeKbn03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeKbn03.HighlightText = True
        Me.txtUkeKbn03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeKbn03.Location = New System.Drawing.Point(8, 698)
        Me.txtUkeKbn03.MaxLength = 10
        Me.txtUkeKbn03.Name = "txtUkeKbn03"
        Me.txtUkeKbn03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUkeKbn03.Size = New System.Drawing.Size(88, 20)
        Me.txtUkeKbn03.TabIndex = 74
        '
        'txtKashiName03
        '
        Me.txtKashiName03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName03.HighlightText = True
        Me.txtKashiName03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Native
        Me.txtKashiName03.IsScaleChanging = False
        Me.txtKashiName03.Location = New System.Drawing.Point(104, 692)
        Me.txtKashiName03.MaxLength = 16
        Me.txtKashiName03.MaxRow = 2
        Me.txtKashiName03.Name = "txtKashiName03"
        Me.txtKashiName03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName03.Size = New System.Drawing.Size(140, 36)
        Me.txtKashiName03.TabIndex = 75
        Me.txtKashiName03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 688)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine30.TabIndex = 2228
        Me.JalnorexLine30.TabStop = False
        '
        'txtKashiBiko02
        '
        Me.txtKashiBiko02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiBiko02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiBiko02.HighlightText = True
        Me.txtKashiBiko02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiBiko02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Native
        Me.txtKashiBiko02.IsScaleChanging = False
        Me.txtKashiBiko02.Location = New System.Drawing.Point(704, 650)
        Me.txtKashiBiko02.MaxLength = 12
        Me.txtKashiBiko02.MaxRow = 2
        Me.txtKashiBiko02.Name = "txtKashiBiko02"
        Me.txtKashiBiko02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiBiko02.Size = New System.Drawing.Size(108, 36)
        Me.txtKashiBiko02.TabIndex = 73
        Me.txtKashiBiko02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiKin02
        '
        Me.txtKashiKin02.BackColor = System.Drawing.Color.White
        Me.txtKashiKin02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashiKin02.ClearAction = GrapeCity.Win.Input.ClearAction.EditMaskText
        Me.txtKashiKin02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKashiKin02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKashiKin02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashiKin02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiKin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiKin02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashiKin02.Location = New System.Drawing.Point(568, 664)
        Me.txtKashiKin02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKashiKin02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKashiKin02.Name = "txtKashiKin02"
        Me.txtKashiKin02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKashiKin02.Size = New System.Drawing.Size(128, 20)
        Me.txtKashiKin02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiKin02.TabIndex = 72
        Me.txtKashiKin02.Value = Nothing
        '
        'txtUkeRishi02
        '
        Me.txtUkeRishi02.BackColor = System.Drawing.Color.White
        Me.txtUkeRishi02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUkeRishi02.ClearAction = GrapeCity.Win.Input.ClearAction.EditMaskText
        Me.txtUkeRishi02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUkeRishi02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUkeRishi02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUkeRishi02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeRishi02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeRishi02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUkeRishi02.Location = New System.Drawing.Point(432, 664)
        Me.txtUkeRishi02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUkeRishi02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUkeRishi02.Name = "txtUkeRishi02"
        Me.txtUkeRishi02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUkeRishi02.Size = New System.Drawing.Size(128, 20)
        Me.txtUkeRishi02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeRishi02.TabIndex = 71
        Me.txtUkeRishi02.Value = Nothing
        '
        'txtKashiAdr02
        '
        Me.txtKashiAdr02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiAdr02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiAdr02.HighlightText = True
        Me.txtKashiAdr02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiAdr02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Native
        Me.txtKashiAdr02.IsScaleChanging = False
        Me.txtKashiAdr02.Location = New System.Drawing.Point(252, 650)
        Me.txtKashiAdr02.MaxLength = 20
        Me.txtKashiAdr02.MaxRow = 2
        Me.txtKashiAdr02.Name = "txtKashiAdr02"
        Me.txtKashiAdr02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr02.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr02.TabIndex = 70
        Me.txtKashiAdr02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeKbn02
        '
        Me.txtUkeKbn02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeKbn02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeKbn02.HighlightText = True
        Me.txtUkeKbn02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeKbn02.Location = New System.Drawing.Point(8, 656)
        Me.txtUkeKbn02.MaxLength = 10
        Me.txtUkeKbn02.Name = "txtUkeKbn02"
        Me.txtUkeKbn02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUkeKbn02.Size = New System.Drawing.Size(88, 20)
        Me.txtUkeKbn02.TabIndex = 68
        '
        'txtKashiName02
        '
        Me.txtKashiName02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName02.HighlightText = True
        Me.txtKashiName02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Native
        Me.txtKashiName02.IsScaleChanging = False
        Me.txtKashiName02.Location = New System.Drawing.Point(104, 650)
        Me.txtKashiName02.MaxLength = 16
        Me.txtKashiName02.MaxRow = 2
        Me.txtKashiName02.Name = "txtKashiName02"
        Me.txtKashiName02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName02.Size = New System.Drawing.Size(140, 36)
        Me.txtKashiName02.TabIndex = 69
        Me.txtKashiName02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 646)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine31.TabIndex = 2221
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(700, 556)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 468)
        Me.JalnorexLine32.TabIndex = 2220
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(564, 556)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 505)
        Me.JalnorexLine34.TabIndex = 2219
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(428, 556)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 505)
        Me.JalnorexLine35.TabIndex = 2218
        Me.JalnorexLine35.TabStop = False
        '
        'txtKashiBiko01
        '
        Me.txtKashiBiko01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiBiko01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiBiko01.HighlightText = True
        Me.txtKashiBiko01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiBiko01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Native
        Me.txtKashiBiko01.IsScaleChanging = False
        Me.txtKashiBiko01.Location = New System.Drawing.Point(704, 608)
        Me.txtKashiBiko01.MaxLength = 12
        Me.txtKashiBiko01.MaxRow = 2
        Me.txtKashiBiko01.Name = "txtKashiBiko01"
        Me.txtKashiBiko01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiBiko01.Size = New System.Drawing.Size(108, 36)
        Me.txtKashiBiko01.TabIndex = 67
        Me.txtKashiBiko01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKashiKin01
        '
        Me.txtKashiKin01.BackColor = System.Drawing.Color.White
        Me.txtKashiKin01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashiKin01.ClearAction = GrapeCity.Win.Input.ClearAction.EditMaskText
        Me.txtKashiKin01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKashiKin01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKashiKin01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashiKin01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiKin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiKin01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashiKin01.Location = New System.Drawing.Point(568, 622)
        Me.txtKashiKin01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKashiKin01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKashiKin01.Name = "txtKashiKin01"
        Me.txtKashiKin01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKashiKin01.Size = New System.Drawing.Size(128, 20)
        Me.txtKashiKin01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiKin01.TabIndex = 66
        Me.txtKashiKin01.Value = Nothing
        '
        'txtUkeRishi01
        '
        Me.txtUkeRishi01.BackColor = System.Drawing.Color.White
        Me.txtUkeRishi01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUkeRishi01.ClearAction = GrapeCity.Win.Input.ClearAction.EditMaskText
        Me.txtUkeRishi01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUkeRishi01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUkeRishi01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUkeRishi01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeRishi01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeRishi01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUkeRishi01.Location = New System.Drawing.Point(432, 622)
        Me.txtUkeRishi01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUkeRishi01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUkeRishi01.Name = "txtUkeRishi01"
        Me.txtUkeRishi01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUkeRishi01.Size = New System.Drawing.Size(128, 20)
        Me.txtUkeRishi01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeRishi01.TabIndex = 65
        Me.txtUkeRishi01.Value = Nothing
        '
        'txtKashiAdr01
        '
        Me.txtKashiAdr01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiAdr01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiAdr01.HighlightText = True
        Me.txtKashiAdr01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiAdr01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Native
        Me.txtKashiAdr01.IsScaleChanging = False
        Me.txtKashiAdr01.Location = New System.Drawing.Point(252, 608)
        Me.txtKashiAdr01.MaxLength = 20
        Me.txtKashiAdr01.MaxRow = 2
        Me.txtKashiAdr01.Name = "txtKashiAdr01"
        Me.txtKashiAdr01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiAdr01.Size = New System.Drawing.Size(172, 36)
        Me.txtKashiAdr01.TabIndex = 64
        Me.txtKashiAdr01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeKbn01
        '
        Me.txtUkeKbn01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeKbn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeKbn01.HighlightText = True
        Me.txtUkeKbn01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeKbn01.Location = New System.Drawing.Point(8, 614)
        Me.txtUkeKbn01.MaxLength = 10
        Me.txtUkeKbn01.Name = "txtUkeKbn01"
        Me.txtUkeKbn01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUkeKbn01.Size = New System.Drawing.Size(88, 20)
        Me.txtUkeKbn01.TabIndex = 62
        '
        'txtKashiName01
        '
        Me.txtKashiName01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiName01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKashiName01.HighlightText = True
        Me.txtKashiName01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKashiName01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Native
        Me.txtKashiName01.IsScaleChanging = False
        Me.txtKashiName01.Location = New System.Drawing.Point(104, 608)
        Me.txtKashiName01.MaxLength = 16
        Me.txtKashiName01.MaxRow = 2
        Me.txtKashiName01.Name = "txtKashiName01"
        Me.txtKashiName01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKashiName01.Size = New System.Drawing.Size(140, 36)
        Me.txtKashiName01.TabIndex = 63
        Me.txtKashiName01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.Location = New System.Drawing.Point(248, 580)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 444)
        Me.JalnorexLine36.TabIndex = 2211
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(100, 556)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 468)
        Me.JalnorexLine37.TabIndex = 2210
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(100, 580)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(328, 1)
        Me.JalnorexLine18.TabIndex = 2209
        Me.JalnorexLine18.TabStop = False
        '
        'lblKashiBiko
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKashiBiko.Appearance = appearance1
        Me.lblKashiBiko.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKashiBiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKashiBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiBiko.JustifyFull = True
        Me.lblKashiBiko.Location = New System.Drawing.Point(704, 560)
        Me.lblKashiBiko.Name = "lblKashiBiko"
        Me.lblKashiBiko.Size = New System.Drawing.Size(112, 42)
        Me.lblKashiBiko.TabIndex = 2208
        Me.lblKashiBiko.Text = "備考"
        '
        'lblKashiKin
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKashiKin.Appearance = appearance2
        Me.lblKashiKin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKashiKin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKashiKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiKin.JustifyFull = True
        Me.lblKashiKin.Location = New System.Drawing.Point(568, 560)
        Me.lblKashiKin.Name = "lblKashiKin"
        Me.lblKashiKin.Size = New System.Drawing.Size(132, 42)
        Me.lblKashiKin.TabIndex = 2207
        Me.lblKashiKin.Text = "貸付金等の期末現在高"
        '
        'lblKashiAdr
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKashiAdr.Appearance = appearance3
        Me.lblKashiAdr.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKashiAdr.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKashiAdr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiAdr.JustifyFull = True
        Me.lblKashiAdr.Location = New System.Drawing.Point(252, 584)
        Me.lblKashiAdr.Name = "lblKashiAdr"
        Me.lblKashiAdr.Size = New System.Drawing.Size(176, 18)
        Me.lblKashiAdr.TabIndex = 2205
        Me.lblKashiAdr.Text = "住所又は所在地"
        '
        'lblKashiName
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKashiName.Appearance = appearance4
        Me.lblKashiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKashiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKashiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiName.JustifyFull = True
        Me.lblKashiName.Location = New System.Drawing.Point(104, 584)
        Me.lblKashiName.Name = "lblKashiName"
        Me.lblKashiName.Size = New System.Drawing.Size(144, 18)
        Me.lblKashiName.TabIndex = 2204
        Me.lblKashiName.Text = "氏名又は名称"
        '
        'lblKashitsuke
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKashitsuke.Appearance = appearance5
        Me.lblKashitsuke.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKashitsuke.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKashitsuke.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashitsuke.JustifyFull = True
        Me.lblKashitsuke.Location = New System.Drawing.Point(104, 560)
        Me.lblKashitsuke.Name = "lblKashitsuke"
        Me.lblKashitsuke.Size = New System.Drawing.Size(324, 18)
        Me.lblKashitsuke.TabIndex = 2203
        Me.lblKashitsuke.Text = "貸付先"
        '
        'lblUkeKbn
        '
        appearance67.TextHAlignAsString = "Center"
        appearance67.TextVAlignAsString = "Middle"
        Me.lblUkeKbn.Appearance = appearance67
        Me.lblUkeKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUkeKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUkeKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUkeKbn.JustifyFull = True
        Me.lblUkeKbn.Location = New System.Drawing.Point(4, 560)
        Me.lblUkeKbn.Name = "lblUkeKbn"
        Me.lblUkeKbn.Size = New System.Drawing.Size(96, 42)
        Me.lblUkeKbn.TabIndex = 2202
        Me.lblUkeKbn.Text = "区分"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 556)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine25.TabIndex = 2197
        Me.JalnorexLine25.TabStop = False
        '
        'lblUketori
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblUketori.Appearance = appearance6
        Me.lblUketori.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUketori.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUketori.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUketori.Location = New System.Drawing.Point(12, 532)
        Me.lblUketori.Name = "lblUketori"
        Me.lblUketori.Size = New System.Drawing.Size(796, 22)
        Me.lblUketori.TabIndex = 2195
        Me.lblUketori.Text = "　受　　取　　利　　子　"
        '
        'lblNo01
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblNo01.Appearance = appearance7
        Me.lblNo01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo01.Location = New System.Drawing.Point(404, 500)
        Me.lblNo01.Name = "lblNo01"
        Me.lblNo01.Size = New System.Drawing.Size(20, 26)
        Me.lblNo01.TabIndex = 2194
        Me.lblNo01.Text = "①"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 528)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine19.TabIndex = 2192
        Me.JalnorexLine19.TabStop = False
        '
        'txtShiharaiRishiTotal
        '
        Me.txtShiharaiRishiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiRishiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.EditMaskText
        Me.txtShiharaiRishiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShiharaiRishiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShiharaiRishiTotal.Location = New System.Drawing.Point(432, 502)
        Me.txtShiharaiRishiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishiTotal.Name = "txtShiharaiRishiTotal"
        Me.txtShiharaiRishiTotal.ReadOnly = True
        Me.txtShiharaiRishiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiharaiRishiTotal.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishiTotal.TabIndex = 0
        Me.txtShiharaiRishiTotal.TabStop = False
        Me.txtShiharaiRishiTotal.Value = Nothing
        '
        'lblShiharaiTotal
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblShiharaiTotal.Appearance = appearance8
        Me.lblShiharaiTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharaiTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiTotal.Location = New System.Drawing.Point(28, 500)
        Me.lblShiharaiTotal.Name = "lblShiharaiTotal"
        Me.lblShiharaiTotal.Size = New System.Drawing.Size(372, 26)
        Me.lblShiharaiTotal.TabIndex = 2190
        Me.lblShiharaiTotal.Text = "計"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 496)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine17.TabIndex = 2182
        Me.JalnorexLine17.TabStop = False
        '
        'txtShiharaiBiko10
        '
        Me.txtShiharaiBiko10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko10.HighlightText = True
        Me.txtShiharaiBiko10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Native
        Me.txtShiharaiBiko10.IsScaleChanging = False
        Me.txtShiharaiBiko10.Location = New System.Drawing.Point(704, 458)
        Me.txtShiharaiBiko10.MaxLength = 12
        Me.txtShiharaiBiko10.MaxRow = 2
        Me.txtShiharaiBiko10.Name = "txtShiharaiBiko10"
        Me.txtShiharaiBiko10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko10.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko10.TabIndex = 60
    End Sub
End Class
