Option Explicit On

Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJimushoKasho17
        '
        Me.txtJimushoKasho17.Name = "txtJimushoKasho17"
        Me.txtJimushoKasho17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho17.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho17.TabIndex = 75
        Me.txtJimushoKasho17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho17.Value = Nothing
        '
        'lblSotoKasho17
        '
        Appearance208.TextHAlignAsString = "Center"
        Appearance208.TextVAlignAsString = "Middle"
        Me.lblSotoKasho17.Appearance = Appearance208
        Me.lblSotoKasho17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho17.Location = New System.Drawing.Point(200, 805)
        Me.lblSotoKasho17.Name = "lblSotoKasho17"
        Me.lblSotoKasho17.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho17.TabIndex = 212
        Me.lblSotoKasho17.Text = "（外　　箇所）"
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(4, 781)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine51.TabIndex = 85
        Me.JalnorexLine51.TabStop = False
        '
        'txtJimushoKasho16
        '
        Me.txtJimushoKasho16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho16.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho16.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho16.Location = New System.Drawing.Point(228, 765)
        Me.txtJimushoKasho16.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho16.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho16.Name = "txtJimushoKasho16"
        Me.txtJimushoKasho16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho16.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho16.TabIndex = 71
        Me.txtJimushoKasho16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho16.Value = Nothing
        '
        'lblSotoKasho16
        '
        Appearance205.TextHAlignAsString = "Center"
        Appearance205.TextVAlignAsString = "Middle"
        Me.lblSotoKasho16.Appearance = Appearance205
        Me.lblSotoKasho16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho16.Location = New System.Drawing.Point(200, 767)
        Me.lblSotoKasho16.Name = "lblSotoKasho16"
        Me.lblSotoKasho16.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho16.TabIndex = 210
        Me.lblSotoKasho16.Text = "（外　　箇所）"
        '
        'txtJimushoKasho15
        '
        Me.txtJimushoKasho15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho15.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho15.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho15.Location = New System.Drawing.Point(228, 727)
        Me.txtJimushoKasho15.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho15.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho15.Name = "txtJimushoKasho15"
        Me.txtJimushoKasho15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho15.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho15.TabIndex = 67
        Me.txtJimushoKasho15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho15.Value = Nothing
        '
        'lblSotoKasho15
        '
        Appearance202.TextHAlignAsString = "Center"
        Appearance202.TextVAlignAsString = "Middle"
        Me.lblSotoKasho15.Appearance = Appearance202
        Me.lblSotoKasho15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho15.Location = New System.Drawing.Point(200, 728)
        Me.lblSotoKasho15.Name = "lblSotoKasho15"
        Me.lblSotoKasho15.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho15.TabIndex = 208
        Me.lblSotoKasho15.Text = "（外　　箇所）"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(4, 705)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine53.TabIndex = 83
        Me.JalnorexLine53.TabStop = False
        '
        'txtJimushoKasho14
        '
        Me.txtJimushoKasho14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho14.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho14.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho14.Location = New System.Drawing.Point(228, 689)
        Me.txtJimushoKasho14.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho14.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho14.Name = "txtJimushoKasho14"
        Me.txtJimushoKasho14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho14.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho14.TabIndex = 63
        Me.txtJimushoKasho14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho14.Value = Nothing
        '
        'lblSotoKasho14
        '
        Appearance199.TextHAlignAsString = "Center"
        Appearance199.TextVAlignAsString = "Middle"
        Me.lblSotoKasho14.Appearance = Appearance199
        Me.lblSotoKasho14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho14.Location = New System.Drawing.Point(200, 691)
        Me.lblSotoKasho14.Name = "lblSotoKasho14"
        Me.lblSotoKasho14.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho14.TabIndex = 206
        Me.lblSotoKasho14.Text = "（外　　箇所）"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(4, 667)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine54.TabIndex = 82
        Me.JalnorexLine54.TabStop = False
        '
        'txtJimushoKasho13
        '
        Me.txtJimushoKasho13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho13.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho13.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho13.Location = New System.Drawing.Point(228, 651)
        Me.txtJimushoKasho13.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho13.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho13.Name = "txtJimushoKasho13"
        Me.txtJimushoKasho13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho13.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho13.TabIndex = 59
        Me.txtJimushoKasho13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho13.Value = Nothing
        '
        'lblSotoKasho13
        '
        Appearance196.TextHAlignAsString = "Center"
        Appearance196.TextVAlignAsString = "Middle"
        Me.lblSotoKasho13.Appearance = Appearance196
        Me.lblSotoKasho13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho13.Location = New System.Drawing.Point(200, 653)
        Me.lblSotoKasho13.Name = "lblSotoKasho13"
        Me.lblSotoKasho13.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho13.TabIndex = 204
        Me.lblSotoKasho13.Text = "（外　　箇所）"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(4, 629)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine55.TabIndex = 81
        Me.JalnorexLine55.TabStop = False
        '
        'txtJimushoKasho12
        '
        Me.txtJimushoKasho12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho12.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho12.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho12.Location = New System.Drawing.Point(228, 613)
        Me.txtJimushoKasho12.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho12.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho12.Name = "txtJimushoKasho12"
        Me.txtJimushoKasho12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho12.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho12.TabIndex = 55
        Me.txtJimushoKasho12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho12.Value = Nothing
        '
        'lblSotoKasho12
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblSotoKasho12.Appearance = Appearance24
        Me.lblSotoKasho12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho12.Location = New System.Drawing.Point(200, 615)
        Me.lblSotoKasho12.Name = "lblSotoKasho12"
        Me.lblSotoKasho12.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho12.TabIndex = 202
        Me.lblSotoKasho12.Text = "（外　　箇所）"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(4, 591)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine23.TabIndex = 55
        Me.JalnorexLine23.TabStop = False
        '
        'txtJimushoKasho11
        '
        Me.txtJimushoKasho11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho11.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho11.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho11.Location = New System.Drawing.Point(228, 575)
        Me.txtJimushoKasho11.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho11.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho11.Name = "txtJimushoKasho11"
        Me.txtJimushoKasho11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho11.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho11.TabIndex = 51
        Me.txtJimushoKasho11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho11.Value = Nothing
        '
        'lblSotoKasho11
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblSotoKasho11.Appearance = Appearance25
        Me.lblSotoKasho11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho11.Location = New System.Drawing.Point(200, 577)
        Me.lblSotoKasho11.Name = "lblSotoKasho11"
        Me.lblSotoKasho11.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho11.TabIndex = 200
        Me.lblSotoKasho11.Text = "（外　　箇所）"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(4, 553)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine44.TabIndex = 54
        Me.JalnorexLine44.TabStop = False
        '
        'txtJimushoKasho10
        '
        Me.txtJimushoKasho10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho10.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho10.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho10.Location = New System.Drawing.Point(228, 537)
        Me.txtJimushoKasho10.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho10.Name = "txtJimushoKasho10"
        Me.txtJimushoKasho10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho10.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho10.TabIndex = 47
        Me.txtJimushoKasho10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho10.Value = Nothing
        '
        'lblSotoKasho10
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblSotoKasho10.Appearance = Appearance26
        Me.lblSotoKasho10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho10.Location = New System.Drawing.Point(200, 539)
        Me.lblSotoKasho10.Name = "lblSotoKasho10"
        Me.lblSotoKasho10.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho10.TabIndex = 198
        Me.lblSotoKasho10.Text = "（外　　箇所）"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(4, 515)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine45.TabIndex = 53
        Me.JalnorexLine45.TabStop = False
        '
        'txtJimushoKasho09
        '
        Me.txtJimushoKasho09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho09.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho09.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho09.Location = New System.Drawing.Point(228, 499)
        Me.txtJimushoKasho09.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho09.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho09.Name = "txtJimushoKasho09"
        Me.txtJimushoKasho09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho09.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho09.TabIndex = 43
        Me.txtJimushoKasho09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho09.Value = Nothing
        '
        'lblSotoKasho9
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblSotoKasho9.Appearance = Appearance27
        Me.lblSotoKasho9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho9.Location = New System.Drawing.Point(200, 501)
        Me.lblSotoKasho9.Name = "lblSotoKasho9"
        Me.lblSotoKasho9.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho9.TabIndex = 196
        Me.lblSotoKasho9.Text = "（外　　箇所）"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(4, 477)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine46.TabIndex = 52
        Me.JalnorexLine46.TabStop = False
        '
        'txtJimushoKasho08
        '
        Me.txtJimushoKasho08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho08.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho08.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho08.Location = New System.Drawing.Point(228, 461)
        Me.txtJimushoKasho08.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho08.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho08.Name = "txtJimushoKasho08"
        Me.txtJimushoKasho08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho08.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho08.TabIndex = 39
        Me.txtJimushoKasho08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho08.Value = Nothing
        '
        'lblSotoKasho8
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblSotoKasho8.Appearance = Appearance28
        Me.lblSotoKasho8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho8.Location = New System.Drawing.Point(200, 463)
        Me.lblSotoKasho8.Name = "lblSotoKasho8"
        Me.lblSotoKasho8.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho8.TabIndex = 194
        Me.lblSotoKasho8.Text = "（外　　箇所）"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(4, 439)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine47.TabIndex = 51
        Me.JalnorexLine47.TabStop = False
        '
        'txtJimushoKasho07
        '
        Me.txtJimushoKasho07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho07.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtJimushoKasho07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho07.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho07.Location = New System.Drawing.Point(228, 423)
        Me.txtJimushoKasho07.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho07.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho07.Name = "txtJimushoKasho07"
        Me.txtJimushoKasho07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho07.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho07.TabIndex = 35
        Me.txtJimushoKasho07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJimushoKasho07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJimushoKasho07.Value = Nothing
        '
        'lblSotoKasho7
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblSotoKasho7.Appearance = Appearance29
        Me.lblSotoKasho7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho7.Location = New System.Drawing.Point(200, 425)
        Me.lblSotoKasho7.Name = "lblSotoKasho7"
        Me.lblSotoKasho7.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho7.TabIndex = 192
        Me.lblSotoKasho7.Text = "（外　　箇所）"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(4, 401)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine20.TabIndex = 19
    End Sub

End Class
