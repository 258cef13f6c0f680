Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtSpecialJuUnderKuDown
        '
        Me.txtSpecialJuUnderKuDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuUnderKuDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderKuDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderKuDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuUnderKuDown.Location = New System.Drawing.Point(268, 713)
        Me.txtSpecialJuUnderKuDown.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSpecialJuUnderKuDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderKuDown.Name = "txtSpecialJuUnderKuDown"
        Me.txtSpecialJuUnderKuDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuUnderKuDown.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialJuUnderKuDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderKuDown.TabIndex = 40
        Me.txtSpecialJuUnderKuDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialJuUnderKuDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialJuUnderKuDown.Value = Nothing
        '
        'txtSpecialJuUnderKuUp
        '
        Me.txtSpecialJuUnderKuUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderKuUp.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialJuUnderKuUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuUnderKuUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderKuUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderKuUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuUnderKuUp.Location = New System.Drawing.Point(268, 669)
        Me.txtSpecialJuUnderKuUp.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSpecialJuUnderKuUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderKuUp.Name = "txtSpecialJuUnderKuUp"
        Me.txtSpecialJuUnderKuUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuUnderKuUp.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialJuUnderKuUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderKuUp.TabIndex = 37
        Me.txtSpecialJuUnderKuUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialJuUnderKuUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialJuUnderKuUp.Value = Nothing
        '
        'txtSpecialJuOverKuDown
        '
        Me.txtSpecialJuOverKuDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverKuDown.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialJuOverKuDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuOverKuDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverKuDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverKuDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuOverKuDown.Location = New System.Drawing.Point(268, 625)
        Me.txtSpecialJuOverKuDown.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSpecialJuOverKuDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverKuDown.Name = "txtSpecialJuOverKuDown"
        Me.txtSpecialJuOverKuDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuOverKuDown.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialJuOverKuDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverKuDown.TabIndex = 33
        Me.txtSpecialJuOverKuDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialJuOverKuDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialJuOverKuDown.Value = Nothing
        '
        'txtSpecialJuOverKuUp
        '
        Me.txtSpecialJuOverKuUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverKuUp.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialJuOverKuUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuOverKuUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverKuUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverKuUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuOverKuUp.Location = New System.Drawing.Point(268, 581)
        Me.txtSpecialJuOverKuUp.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSpecialJuOverKuUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverKuUp.Name = "txtSpecialJuOverKuUp"
        Me.txtSpecialJuOverKuUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuOverKuUp.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialJuOverKuUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverKuUp.TabIndex = 30
        Me.txtSpecialJuOverKuUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialJuOverKuUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialJuOverKuUp.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine64.Location = New System.Drawing.Point(24, 570)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine64.TabIndex = 212
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine73.Location = New System.Drawing.Point(72, 658)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(328, 1)
        Me.JalnorexLine73.TabIndex = 233
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine75.Location = New System.Drawing.Point(231, 702)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(170, 1)
        Me.JalnorexLine75.TabIndex = 240
        Me.JalnorexLine75.TabStop = False
        '
        'lblSpecialJuUnder
        '
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblSpecialJuUnder.Appearance = Appearance45
        Me.lblSpecialJuUnder.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialJuUnder.Location = New System.Drawing.Point(74, 666)
        Me.lblSpecialJuUnder.Name = "lblSpecialJuUnder"
        Me.lblSpecialJuUnder.Size = New System.Drawing.Size(67, 73)
        Me.lblSpecialJuUnder.TabIndex = 239
        Me.lblSpecialJuUnder.Text = "事務所等の従業者数" & Global.Microsoft.VisualBasic.ChrW(12288) & "50人以下④"
        '
        'txtSpecialJuUnderTsukiDown
        '
        Me.txtSpecialJuUnderTsukiDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderTsukiDown.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialJuUnderTsukiDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuUnderTsukiDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderTsukiDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderTsukiDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuUnderTsukiDown.Location = New System.Drawing.Point(235, 713)
        Me.txtSpecialJuUnderTsukiDown.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSpecialJuUnderTsukiDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderTsukiDown.Name = "txtSpecialJuUnderTsukiDown"
        Me.txtSpecialJuUnderTsukiDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuUnderTsukiDown.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialJuUnderTsukiDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderTsukiDown.TabIndex = 39
        Me.txtSpecialJuUnderTsukiDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialJuUnderTsukiDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialJuUnderTsukiDown.Value = Nothing
        '
        'txtSpecialJuOverTsukiDown
        '
        Me.txtSpecialJuOverTsukiDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverTsukiDown.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialJuOverTsukiDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuOverTsukiDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverTsukiDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverTsukiDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuOverTsukiDown.Location = New System.Drawing.Point(235, 625)
        Me.txtSpecialJuOverTsukiDown.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSpecialJuOverTsukiDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverTsukiDown.Name = "txtSpecialJuOverTsukiDown"
        Me.txtSpecialJuOverTsukiDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuOverTsukiDown.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialJuOverTsukiDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverTsukiDown.TabIndex = 32
        Me.txtSpecialJuOverTsukiDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialJuOverTsukiDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialJuOverTsukiDown.Value = Nothing
        '
        'lblSpecialJuOver
        '
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblSpecialJuOver.Appearance = Appearance70
        Me.lblSpecialJuOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialJuOver.Location = New System.Drawing.Point(74, 578)
        Me.lblSpecialJuOver.Name = "lblSpecialJuOver"
        Me.lblSpecialJuOver.Size = New System.Drawing.Size(67, 73)
        Me.lblSpecialJuOver.TabIndex = 234
        Me.lblSpecialJuOver.Text = "事務所等の従業者数" & Global.Microsoft.VisualBasic.ChrW(12288) & "50人超" & Global.Microsoft.VisualBasic.ChrW(12288) & "③"
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine76.Location = New System.Drawing.Point(231, 614)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(170, 1)
        Me.JalnorexLine76.TabIndex = 232
        Me.JalnorexLine76.TabStop = False
        '
        'lblJutaruTokubetsuku2
        '
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblJutaruTokubetsuku2.Appearance = Appearance82
        Me.lblJutaruTokubetsuku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJutaruTokubetsuku2.Location = New System.Drawing.Point(28, 673)
        Me.lblJutaruTokubetsuku2.Name = "lblJutaruTokubetsuku2"
        Me.lblJutaruTokubetsuku2.Size = New System.Drawing.Size(42, 14)
        Me.lblJutaruTokubetsuku2.TabIndex = 231
        Me.lblJutaruTokubetsuku2.Text = "特別区"
        '
        'lblJutaruTokubetsuku1
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblJutaruTokubetsuku1.Appearance = Appearance69
        Me.lblJutaruTokubetsuku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJutaruTokubetsuku1.Location = New System.Drawing.Point(28, 625)
        Me.lblJutaruTokubetsuku1.Name = "lblJutaruTokubetsuku1"
        Me.lblJutaruTokubetsuku1.Size = New System.Drawing.Size(42, 48)
        Me.lblJutaruTokubetsuku1.TabIndex = 230
        Me.lblJutaruTokubetsuku1.Text = "従たる事務所等所在の"
        '
        'txtSpecialJuUnderTsukiUp
        '
        Me.txtSpecialJuUnderTsukiUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderTsukiUp.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialJuUnderTsukiUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuUnderTsukiUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderTsukiUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderTsukiUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuUnderTsukiUp.Location = New System.Drawing.Point(235, 669)
        Me.txtSpecialJuUnderTsukiUp.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSpecialJuUnderTsukiUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderTsukiUp.Name = "txtSpecialJuUnderTsukiUp"
        Me.txtSpecialJuUnderTsukiUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuUnderTsukiUp.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialJuUnderTsukiUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderTsukiUp.TabIndex = 36
        Me.txtSpecialJuUnderTsukiUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialJuUnderTsukiUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialJuUnderTsukiUp.Value = Nothing
        '
        'txtSpecialJuOverTsukiUp
        '
        Me.txtSpecialJuOverTsukiUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverTsukiUp.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialJuOverTsukiUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuOverTsukiUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverTsukiUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverTsukiUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialJuOverTsukiUp.Location = New System.Drawing.Point(235, 581)
        Me.txtSpecialJuOverTsukiUp.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSpecialJuOverTsukiUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverTsukiUp.Name = "txtSpecialJuOverTsukiUp"
        Me.txtSpecialJuOverTsukiUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuOverTsukiUp.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialJuOverTsukiUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverTsukiUp.TabIndex = 29
        Me.txtSpecialJuOverTsukiUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialJuOverTsukiUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialJuOverTsukiUp.Value = Nothing
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine62.Location = New System.Drawing.Point(72, 482)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(328, 1)
        Me.JalnorexLine62.TabIndex = 204
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine63.Location = New System.Drawing.Point(231, 526)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(170, 1)
        Me.JalnorexLine63.TabIndex = 211
        Me.JalnorexLine63.TabStop = False
        '
        'lblSpecialShuUnder
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblSpecialShuUnder.Appearance = Appearance67
        Me.lblSpecialShuUnder.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShuUnder.Location = New System.Drawing.Point(74, 490)
        Me.lblSpecialShuUnder.Name = "lblSpecialShuUnder"
        Me.lblSpecialShuUnder.Size = New System.Drawing.Size(67, 73)
        Me.lblSpecialShuUnder.TabIndex = 210
        Me.lblSpecialShuUnder.Text = "事務所等の従業者数" & Global.Microsoft.VisualBasic.ChrW(12288) & "50人以下②"
        '
        'txtSpecialShuUnderTsukiDown
        '
        Me.txtSpecialShuUnderTsukiDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuUnderTsukiDown.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialShuUnderTsukiDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialShuUnderTsukiDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderTsukiDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuUnderTsukiDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialShuUnderTsukiDown.Location = New System.Drawing.Point(235, 537)
        Me.txtSpecialShuUnderTsukiDown.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSpecialShuUnderTsukiDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuUnderTsukiDown.Name = "txtSpecialShuUnderTsukiDown"
        Me.txtSpecialShuUnderTsukiDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialShuUnderTsukiDown.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialShuUnderTsukiDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderTsukiDown.TabIndex = 26
        Me.txtSpecialShuUnderTsukiDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialShuUnderTsukiDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialShuUnderTsukiDown.Value = Nothing
        '
        'txtSpecialShuOverTsukiDown
        '
        Me.txtSpecialShuOverTsukiDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuOverTsukiDown.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSpecialShuOverTsukiDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtSpecialShuOverTsukiDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverTsukiDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuOverTsukiDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtSpecialShuOverTsukiDown.Location = New System.Drawing.Point(235, 449)
        Me.txtSpecialShuOverTsukiDown.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSpecialShuOverTsukiDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuOverTsukiDown.Name = "txtSpecialShuOverTsukiDown"
        Me.txtSpecialShuOverTsukiDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialShuOverTsukiDown.Size = New System.Drawing.Size(24, 24)
        Me.txtSpecialShuOverTsukiDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverTsukiDown.TabIndex = 21
        Me.txtSpecialShuOverTsukiDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSpecialShuOverTsukiDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialShuOverTsukiDown.Value = Nothing
        '
        'lblSpecialShuOver
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblSpecialShuOver.Appearance = Appearance66
        Me.lblSpecialShuOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShuOver.Location = New System.Drawing.Point(74, 402)
        Me.lblSpecialShuOver.Name = "lblSpecialShuOver"
        Me.lblSpecialShuOver.Size = New System.Drawing.Size(67, 73)
        Me.lblSpecialShuOver.TabIndex = 205
        Me.lblSpecialShuOver.Text = "事務所等の従業者数" & Global.Microsoft.VisualBasic.ChrW(12288) & "50人超" & Global.Microsoft.VisualBasic.ChrW(12288) & "①"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine61.Location = New System.Drawing.Point(231, 438)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(170, 1)
        Me.JalnorexLine61.TabIndex = 203
        Me.JalnorexLine61.TabStop = False
        '
        'YenLabel2
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.YenLabel2.Appearance = Appearance72
        Me.YenLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel2.Location = New System.Drawing.Point(389, 396)
        Me.YenLabel2.Name = "YenLabel2"
        Me.YenLabel2.Size = New System.Drawing.Size(12, 12)
        Me.YenLabel2.TabIndex = 202
        Me.YenLabel2.Text = "円"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hair
        Me.JalnorexLine39.Location = New System.Drawing.Point(230, 349)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 617)
        Me.JalnorexLine39.TabIndex = 38
        Me.JalnorexLine39.TabStop = False
        '
        'YenLabel1
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.YenLabel1.Appearance = Appearance54
        Me.YenLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel1.Location = New System.Drawing.Point(219, 416)
        Me.YenLabel1.Name = "YenLabel1"
        Me.YenLabel1.Size = New System.Drawing.Size(12, 12)
        Me.YenLabel1.TabIndex = 201
        Me.YenLabel1.Text = "円"
        '
        'lblShutaruTokubetsuku2
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblShutaruTokubetsuku2.Appearance = Appearance77
        Me.lblShutaruTokubetsuku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutaruTokubetsuku2.Location = New System.Drawing.Point(28, 497)
        Me.lblShutaruTokubetsuku2.Name = "lblShutaruTokubetsuku2"
        Me.lblShutaruTokubetsuku2.Size = New System.Drawing.Size(42, 14)
        Me.lblShutaruTokubetsuku2.TabIndex = 200
        Me.lblShutaruTokubetsuku2.Text = "特別区"
        '
        'lblShutaruTokubetsuku1
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblShutaruTokubetsuku1.Appearance = Appearance75
        Me.lblShutaruTokubetsuku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutaruTokubetsuku1.Location = New System.Drawing.Point(28, 449)
        Me.lblShutaruTokubetsuku1.Name = "lblShutaruTokubetsuku1"
        Me.lblShutaruTokubetsuku1.Size = New System.Drawing.Size(42, 48)
        Me.lblShutaruTokubetsuku1.TabIndex = 199
        Me.lblShutaruTokubetsuku1.Text = "主たる事務所等所在の"
        '
        'lblTokubetsukuNomi
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblTokubetsukuNomi.Appearance = Appearance78
        Me.lblTokubetsukuNomi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsukuNomi.Location = New System.Drawing.Point(5, 402)
        Me.lblTokubetsukuNomi.Name = "lblTokubetsukuNomi"
        Me.lblTokubetsukuNomi.Size = New System.Drawing.Size(15, 337)
        Me.lblTokubetsukuNomi.TabIndex = 198
        Me.lblTokubetsukuNomi.Text = "特別区のみに事務所等を有する場合"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hair
        Me.JalnorexLine41.Location = New System.Drawing.Point(296, 349)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 661)
        Me.JalnorexLine41.TabIndex = 40
        Me.JalnorexLine41.TabStop = False
        '
        'lblZeigakuCalc2
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblZeigakuCalc2.Appearance = Appearance92
        Me.lblZeigakuCalc2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuCalc2.Location = New System.Drawing.Point(298, 373)
        Me.lblZeigakuCalc2.Name = "lblZeigakuCalc2"
        Me.lblZeigakuCalc2.Size = New System.Drawing.Size(102, 14)
        Me.lblZeigakuCalc2.TabIndex = 197
        Me.lblZeigakuCalc2.Text = "((ア)×(イ)÷12)×(ウ)"
    End Sub

End Class
