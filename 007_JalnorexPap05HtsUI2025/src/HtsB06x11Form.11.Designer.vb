Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtHeikinUriage
        '
        Me.txtHeikinUriage.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeikinUriage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeikinUriage.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHeikinUriage.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeikinUriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeikinUriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeikinUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeikinUriage.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeikinUriage.Location = New System.Drawing.Point(676, 1154)
        Me.txtHeikinUriage.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeikinUriage.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeikinUriage.Name = "txtHeikinUriage"
        Me.txtHeikinUriage.ReadOnly = True
        Me.txtHeikinUriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeikinUriage.Size = New System.Drawing.Size(109, 21)
        Me.txtHeikinUriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeikinUriage.TabIndex = 76
        Me.txtHeikinUriage.TabStop = False
        Me.txtHeikinUriage.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHeikinUriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeikinUriage.Value = Nothing
        '
        'txtKaiteiUriageKei
        '
        Me.txtKaiteiUriageKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriageKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiUriageKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKaiteiUriageKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriageKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriageKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriageKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiUriageKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriageKei.Location = New System.Drawing.Point(676, 1100)
        Me.txtKaiteiUriageKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiUriageKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiUriageKei.Name = "txtKaiteiUriageKei"
        Me.txtKaiteiUriageKei.ReadOnly = True
        Me.txtKaiteiUriageKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaiteiUriageKei.Size = New System.Drawing.Size(109, 21)
        Me.txtKaiteiUriageKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriageKei.TabIndex = 75
        Me.txtKaiteiUriageKei.TabStop = False
        Me.txtKaiteiUriageKei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaiteiUriageKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiUriageKei.Value = Nothing
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDarkDarkLightLight
        Me.JalnorexLine117.Location = New System.Drawing.Point(438, 514)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(1, 54)
        Me.JalnorexLine117.TabIndex = 2068
        Me.JalnorexLine117.TabStop = False
        '
        'NumberLabel5
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.NumberLabel5.Appearance = Appearance1
        Me.NumberLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel5.Location = New System.Drawing.Point(442, 536)
        Me.NumberLabel5.Name = "lblNo5"
        Me.NumberLabel5.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel5.TabIndex = 2067
        Me.NumberLabel5.Text = "5"
        '
        'lblHeikinUriage2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHeikinUriage2.Appearance = Appearance4
        Me.lblHeikinUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeikinUriage2.JustifyFull = True
        Me.lblHeikinUriage2.Location = New System.Drawing.Point(98, 1164)
        Me.lblHeikinUriage2.Name = "lblHeikinUriage2"
        Me.lblHeikinUriage2.Size = New System.Drawing.Size(234, 22)
        Me.lblHeikinUriage2.TabIndex = 2066
        Me.lblHeikinUriage2.Text = "(9の計)÷(１＋売上調整年度数)"
        '
        'lblHeikinUriage01
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblHeikinUriage01.Appearance = Appearance5
        Me.lblHeikinUriage01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeikinUriage01.JustifyFull = True
        Me.lblHeikinUriage01.Location = New System.Drawing.Point(24, 1142)
        Me.lblHeikinUriage01.Name = "lblHeikinUriage01"
        Me.lblHeikinUriage01.Size = New System.Drawing.Size(382, 20)
        Me.lblHeikinUriage01.TabIndex = 2065
        Me.lblHeikinUriage01.Text = "平均売上金額"
        '
        'txtKaiteiUriageToki
        '
        Me.txtKaiteiUriageToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiUriageToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKaiteiUriageToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaiteiUriageToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriageToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiUriageToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaiteiUriageToki.Location = New System.Drawing.Point(676, 1046)
        Me.txtKaiteiUriageToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiUriageToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiUriageToki.Name = "txtKaiteiUriageToki"
        Me.txtKaiteiUriageToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaiteiUriageToki.Size = New System.Drawing.Size(109, 21)
        Me.txtKaiteiUriageToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriageToki.TabIndex = 74
        Me.txtKaiteiUriageToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiUriageToki.Value = Nothing
        '
        'lblKaiteiUriageKei
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKaiteiUriageKei.Appearance = Appearance31
        Me.lblKaiteiUriageKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaiteiUriageKei.Location = New System.Drawing.Point(318, 1086)
        Me.lblKaiteiUriageKei.Name = "lblKaiteiUriageKei"
        Me.lblKaiteiUriageKei.Size = New System.Drawing.Size(26, 52)
        Me.lblKaiteiUriageKei.TabIndex = 2061
        Me.lblKaiteiUriageKei.Text = "計"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalLightLight
        Me.JalnorexLine36.Location = New System.Drawing.Point(0, 514)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine36.TabIndex = 2060
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalLightLight
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 568)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine32.TabIndex = 2059
        Me.JalnorexLine32.TabStop = False
        '
        'txtKaiteiUriage6
        '
        Me.txtKaiteiUriage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiUriage6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKaiteiUriage6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiUriage6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage6.Location = New System.Drawing.Point(676, 992)
        Me.txtKaiteiUriage6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiUriage6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiUriage6.Name = "txtKaiteiUriage6"
        Me.txtKaiteiUriage6.ReadOnly = True
        Me.txtKaiteiUriage6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaiteiUriage6.Size = New System.Drawing.Size(109, 21)
        Me.txtKaiteiUriage6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage6.TabIndex = 73
        Me.txtKaiteiUriage6.TabStop = False
        Me.txtKaiteiUriage6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaiteiUriage6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiUriage6.Value = Nothing
        '
        'txtUriageJigyoNendo6To
        '
        Me.txtUriageJigyoNendo6To.ButtonWidth = 14
        Me.txtUriageJigyoNendo6To.Day = 0
        Me.txtUriageJigyoNendo6To.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo6To.Era = "令和"
        Me.txtUriageJigyoNendo6To.EraNumber = 5
        Me.txtUriageJigyoNendo6To.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo6To.EraSetting = True
        Me.txtUriageJigyoNendo6To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo6To.Location = New System.Drawing.Point(60, 1003)
        Me.txtUriageJigyoNendo6To.Month = 0
        Me.txtUriageJigyoNendo6To.Name = "txtUriageJigyoNendo6To"
        Me.txtUriageJigyoNendo6To.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo6To.TabIndex = 69
        Me.txtUriageJigyoNendo6To.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo6To.Year = 0
        '
        'txtUriageJigyoNendo6From
        '
        Me.txtUriageJigyoNendo6From.ButtonWidth = 14
        Me.txtUriageJigyoNendo6From.Day = 0
        Me.txtUriageJigyoNendo6From.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo6From.Era = "令和"
        Me.txtUriageJigyoNendo6From.EraNumber = 5
        Me.txtUriageJigyoNendo6From.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo6From.EraSetting = True
        Me.txtUriageJigyoNendo6From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo6From.Location = New System.Drawing.Point(60, 979)
        Me.txtUriageJigyoNendo6From.Month = 0
        Me.txtUriageJigyoNendo6From.Name = "txtUriageJigyoNendo6From"
        Me.txtUriageJigyoNendo6From.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo6From.TabIndex = 68
        Me.txtUriageJigyoNendo6From.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo6From.Year = 0
        '
        'txtUriageTogaiGetsusu6
        '
        Me.txtUriageTogaiGetsusu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUriageTogaiGetsusu6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUriageTogaiGetsusu6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUriageTogaiGetsusu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageTogaiGetsusu6.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu6.Location = New System.Drawing.Point(522, 980)
        Me.txtUriageTogaiGetsusu6.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtUriageTogaiGetsusu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu6.Name = "txtUriageTogaiGetsusu6"
        Me.txtUriageTogaiGetsusu6.ReadOnly = True
        Me.txtUriageTogaiGetsusu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUriageTogaiGetsusu6.Size = New System.Drawing.Size(23, 18)
        Me.txtUriageTogaiGetsusu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu6.TabIndex = 71
        Me.txtUriageTogaiGetsusu6.TabStop = False
        Me.txtUriageTogaiGetsusu6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageTogaiGetsusu6.Value = Nothing
        '
        'txtRenketsuGetsusu6
        '
        Me.txtRenketsuGetsusu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtRenketsuGetsusu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuGetsusu6.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu6.Location = New System.Drawing.Point(522, 1006)
        Me.txtRenketsuGetsusu6.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtRenketsuGetsusu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu6.Name = "txtRenketsuGetsusu6"
        Me.txtRenketsuGetsusu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRenketsuGetsusu6.Size = New System.Drawing.Size(23, 18)
        Me.txtRenketsuGetsusu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu6.TabIndex = 72
        Me.txtRenketsuGetsusu6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRenketsuGetsusu6.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalLightLight
        Me.JalnorexLine18.Location = New System.Drawing.Point(516, 1002)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine18.TabIndex = 2054
        Me.JalnorexLine18.TabStop = False
        '
        'txtUriageKin6
        '
        Me.txtUriageKin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKin6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUriageKin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin6.Location = New System.Drawing.Point(286, 992)
        Me.txtUriageKin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUriageKin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUriageKin6.Name = "txtUriageKin6"
        Me.txtUriageKin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUriageKin6.Size = New System.Drawing.Size(109, 21)
        Me.txtUriageKin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin6.TabIndex = 70
        Me.txtUriageKin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageKin6.Value = Nothing
        '
        'txtKaiteiUriage5
        '
        Me.txtKaiteiUriage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiUriage5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKaiteiUriage5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiUriage5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage5.Location = New System.Drawing.Point(676, 938)
        Me.txtKaiteiUriage5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiUriage5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiUriage5.Name = "txtKaiteiUriage5"
        Me.txtKaiteiUriage5.ReadOnly = True
        Me.txtKaiteiUriage5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaiteiUriage5.Size = New System.Drawing.Size(109, 21)
        Me.txtKaiteiUriage5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage5.TabIndex = 67
        Me.txtKaiteiUriage5.TabStop = False
        Me.txtKaiteiUriage5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaiteiUriage5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiUriage5.Value = Nothing
        '
        'txtUriageJigyoNendo5To
        '
        Me.txtUriageJigyoNendo5To.ButtonWidth = 14
        Me.txtUriageJigyoNendo5To.Day = 0
        Me.txtUriageJigyoNendo5To.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo5To.Era = "令和"
        Me.txtUriageJigyoNendo5To.EraNumber = 5
        Me.txtUriageJigyoNendo5To.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo5To.EraSetting = True
        Me.txtUriageJigyoNendo5To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo5To.Location = New System.Drawing.Point(60, 949)
        Me.txtUriageJigyoNendo5To.Month = 0
        Me.txtUriageJigyoNendo5To.Name = "txtUriageJigyoNendo5To"
        Me.txtUriageJigyoNendo5To.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo5To.TabIndex = 63
        Me.txtUriageJigyoNendo5To.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo5To.Year = 0
        '
        'txtUriageJigyoNendo5From
        '
        Me.txtUriageJigyoNendo5From.ButtonWidth = 14
        Me.txtUriageJigyoNendo5From.Day = 0
        Me.txtUriageJigyoNendo5From.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo5From.Era = "令和"
        Me.txtUriageJigyoNendo5From.EraNumber = 5
        Me.txtUriageJigyoNendo5From.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo5From.EraSetting = True
        Me.txtUriageJigyoNendo5From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo5From.Location = New System.Drawing.Point(60, 925)
        Me.txtUriageJigyoNendo5From.Month = 0
        Me.txtUriageJigyoNendo5From.Name = "txtUriageJigyoNendo5From"
        Me.txtUriageJigyoNendo5From.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo5From.TabIndex = 62
        Me.txtUriageJigyoNendo5From.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo5From.Year = 0
        '
        'txtUriageTogaiGetsusu5
        '
        Me.txtUriageTogaiGetsusu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUriageTogaiGetsusu5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUriageTogaiGetsusu5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUriageTogaiGetsusu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageTogaiGetsusu5.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu5.Location = New System.Drawing.Point(522, 926)
        Me.txtUriageTogaiGetsusu5.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtUriageTogaiGetsusu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu5.Name = "txtUriageTogaiGetsusu5"
        Me.txtUriageTogaiGetsusu5.ReadOnly = True
        Me.txtUriageTogaiGetsusu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUriageTogaiGetsusu5.Size = New System.Drawing.Size(23, 18)
        Me.txtUriageTogaiGetsusu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu5.TabIndex = 65
        Me.txtUriageTogaiGetsusu5.TabStop = False
        Me.txtUriageTogaiGetsusu5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageTogaiGetsusu5.Value = Nothing
        '
        'txtRenketsuGetsusu5
        '
        Me.txtRenketsuGetsusu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtRenketsuGetsusu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuGetsusu5.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu5.Location = New System.Drawing.Point(522, 952)
        Me.txtRenketsuGetsusu5.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtRenketsuGetsusu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu5.Name = "txtRenketsuGetsusu5"
        Me.txtRenketsuGetsusu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRenketsuGetsusu5.Size = New System.Drawing.Size(23, 18)
        Me.txtRenketsuGetsusu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu5.TabIndex = 66
        Me.txtRenketsuGetsusu5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRenketsuGetsusu5.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalLightLight
        Me.JalnorexLine26.Location = New System.Drawing.Point(516, 948)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine26.TabIndex = 2047
        Me.JalnorexLine26.TabStop = False
        '
        'txtUriageKin5
        '
        Me.txtUriageKin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKin5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUriageKin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin5.Location = New System.Drawing.Point(286, 938)
        Me.txtUriageKin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUriageKin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUriageKin5.Name = "txtUriageKin5"
    End Sub

#End Region
End Class
