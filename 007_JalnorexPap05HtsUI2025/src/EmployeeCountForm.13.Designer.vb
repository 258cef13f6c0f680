Partial Class frmHtsC06x04x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtSpecialJuUnderCalcUp
        '
        Me.txtSpecialJuUnderCalcUp.TabIndex = 38
        Me.txtSpecialJuUnderCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialJuUnderCalcUp.Value = Nothing
        '
        'txtSpecialJuOverCalcDown
        '
        Me.txtSpecialJuOverCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuOverCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSpecialJuOverCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverCalcDown.Location = New System.Drawing.Point(300, 625)
        Me.txtSpecialJuOverCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialJuOverCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialJuOverCalcDown.Name = "txtSpecialJuOverCalcDown"
        Me.txtSpecialJuOverCalcDown.ReadOnly = True
        Me.txtSpecialJuOverCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialJuOverCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialJuOverCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverCalcDown.TabIndex = 34
        Me.txtSpecialJuOverCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialJuOverCalcDown.Value = Nothing
        '
        'txtSpecialJuOverCalcUp
        '
        Me.txtSpecialJuOverCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuOverCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSpecialJuOverCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverCalcUp.Location = New System.Drawing.Point(300, 581)
        Me.txtSpecialJuOverCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialJuOverCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialJuOverCalcUp.Name = "txtSpecialJuOverCalcUp"
        Me.txtSpecialJuOverCalcUp.ReadOnly = True
        Me.txtSpecialJuOverCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialJuOverCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialJuOverCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverCalcUp.TabIndex = 31
        Me.txtSpecialJuOverCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialJuOverCalcUp.Value = Nothing
        '
        'txtSpecialShuUnderCalcDown
        '
        Me.txtSpecialShuUnderCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuUnderCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuUnderCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSpecialShuUnderCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuUnderCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderCalcDown.Location = New System.Drawing.Point(300, 537)
        Me.txtSpecialShuUnderCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialShuUnderCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialShuUnderCalcDown.Name = "txtSpecialShuUnderCalcDown"
        Me.txtSpecialShuUnderCalcDown.ReadOnly = True
        Me.txtSpecialShuUnderCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShuUnderCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialShuUnderCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderCalcDown.TabIndex = 27
        Me.txtSpecialShuUnderCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialShuUnderCalcDown.Value = Nothing
        '
        'txtSpecialShuUnderCalcUp
        '
        Me.txtSpecialShuUnderCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuUnderCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuUnderCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSpecialShuUnderCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuUnderCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderCalcUp.Location = New System.Drawing.Point(300, 493)
        Me.txtSpecialShuUnderCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialShuUnderCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialShuUnderCalcUp.Name = "txtSpecialShuUnderCalcUp"
        Me.txtSpecialShuUnderCalcUp.ReadOnly = True
        Me.txtSpecialShuUnderCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShuUnderCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialShuUnderCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderCalcUp.TabIndex = 25
        Me.txtSpecialShuUnderCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialShuUnderCalcUp.Value = Nothing
        '
        'txtSpecialShuOverCalcDown
        '
        Me.txtSpecialShuOverCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuOverCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuOverCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSpecialShuOverCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuOverCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverCalcDown.Location = New System.Drawing.Point(300, 449)
        Me.txtSpecialShuOverCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialShuOverCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialShuOverCalcDown.Name = "txtSpecialShuOverCalcDown"
        Me.txtSpecialShuOverCalcDown.ReadOnly = True
        Me.txtSpecialShuOverCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShuOverCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialShuOverCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverCalcDown.TabIndex = 22
        Me.txtSpecialShuOverCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialShuOverCalcDown.Value = Nothing
        '
        'txtSpecialShuOverCalcUp
        '
        Me.txtSpecialShuOverCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuOverCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuOverCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSpecialShuOverCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuOverCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverCalcUp.Location = New System.Drawing.Point(300, 406)
        Me.txtSpecialShuOverCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialShuOverCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialShuOverCalcUp.Name = "txtSpecialShuOverCalcUp"
        Me.txtSpecialShuOverCalcUp.ReadOnly = True
        Me.txtSpecialShuOverCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShuOverCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialShuOverCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverCalcUp.TabIndex = 20
        Me.txtSpecialShuOverCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialShuOverCalcUp.Value = Nothing
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalUnder
        Me.JalnorexLine74.Location = New System.Drawing.Point(0, 746)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(400, 1)
        Me.JalnorexLine74.TabIndex = 241
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalUnder
        Me.JalnorexLine77.Location = New System.Drawing.Point(0, 966)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(400, 1)
        Me.JalnorexLine77.TabIndex = 258
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(139, 349)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 617)
        Me.JalnorexLine35.TabIndex = 34
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalUnder
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(401, 1)
        Me.JalnorexLine34.TabIndex = 33
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(174, 124)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine43.TabIndex = 42
        Me.JalnorexLine43.TabStop = False
        '
        'DateLabel
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.DateLabel.Appearance = Appearance1
        Me.DateLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateLabel.JustifyFull = True
        Me.DateLabel.Location = New System.Drawing.Point(86, 170)
        Me.DateLabel.Name = "lblYMD"
        Me.DateLabel.Size = New System.Drawing.Size(74, 13)
        Me.DateLabel.TabIndex = 296
        Me.DateLabel.Text = "年月日"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(92, 3)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 89)
        Me.JalnorexLine32.TabIndex = 14
        Me.JalnorexLine32.TabStop = False
        '
        'lblKuikinaiJimusho3
        '
        Me.lblKuikinaiJimusho3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuikinaiJimusho3.JustifyFull = True
        Me.lblKuikinaiJimusho3.Location = New System.Drawing.Point(1, 59)
        Me.lblKuikinaiJimusho3.Name = "lblKuikinaiJimusho3"
        Me.lblKuikinaiJimusho3.Size = New System.Drawing.Size(92, 16)
        Me.lblKuikinaiJimusho3.TabIndex = 295
        Me.lblKuikinaiJimusho3.Text = "従たる事務所等"
        '
        'lblKuikinaiJimusho2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKuikinaiJimusho2.Appearance = Appearance2
        Me.lblKuikinaiJimusho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuikinaiJimusho2.JustifyFull = True
        Me.lblKuikinaiJimusho2.Location = New System.Drawing.Point(1, 39)
        Me.lblKuikinaiJimusho2.Name = "lblKuikinaiJimusho2"
        Me.lblKuikinaiJimusho2.Size = New System.Drawing.Size(92, 16)
        Me.lblKuikinaiJimusho2.TabIndex = 294
        Me.lblKuikinaiJimusho2.Text = "区域内における"
        '
        'lblIdoAddress
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblIdoAddress.Appearance = Appearance3
        Me.lblIdoAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdoAddress.JustifyFull = True
        Me.lblIdoAddress.Location = New System.Drawing.Point(272, 139)
        Me.lblIdoAddress.Name = "lblIdoAddress"
        Me.lblIdoAddress.Size = New System.Drawing.Size(120, 15)
        Me.lblIdoAddress.TabIndex = 290
        Me.lblIdoAddress.Text = "所在地"
        '
        'lblIdoMeisho
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblIdoMeisho.Appearance = Appearance4
        Me.lblIdoMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdoMeisho.JustifyFull = True
        Me.lblIdoMeisho.Location = New System.Drawing.Point(182, 139)
        Me.lblIdoMeisho.Name = "lblIdoMeisho"
        Me.lblIdoMeisho.Size = New System.Drawing.Size(74, 15)
        Me.lblIdoMeisho.TabIndex = 289
        Me.lblIdoMeisho.Text = "名称"
        '
        'lblIdoYMD
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblIdoYMD.Appearance = Appearance5
        Me.lblIdoYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdoYMD.JustifyFull = True
        Me.lblIdoYMD.Location = New System.Drawing.Point(56, 139)
        Me.lblIdoYMD.Name = "lblIdoYMD"
        Me.lblIdoYMD.Size = New System.Drawing.Size(109, 15)
        Me.lblIdoYMD.TabIndex = 288
        Me.lblIdoYMD.Text = "異動の年月日"
        '
        'lblBiko
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblBiko.Appearance = Appearance6
        Me.lblBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBiko.Location = New System.Drawing.Point(9, 1018)
        Me.lblBiko.Name = "lblBiko"
        Me.lblBiko.Size = New System.Drawing.Size(15, 46)
        Me.lblBiko.TabIndex = 287
        Me.lblBiko.Text = "備　考"
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(32, 1011)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 70)
        Me.JalnorexLine81.TabIndex = 286
        Me.JalnorexLine81.TabStop = False
        '
        'lblKintowariGaku2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKintowariGaku2.Appearance = Appearance7
        Me.lblKintowariGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintowariGaku2.JustifyFull = True
        Me.lblKintowariGaku2.Location = New System.Drawing.Point(26, 992)
        Me.lblKintowariGaku2.Name = "lblKintowariGaku2"
        Me.lblKintowariGaku2.Size = New System.Drawing.Size(248, 13)
        Me.lblKintowariGaku2.TabIndex = 285
        Me.lblKintowariGaku2.Text = "①＋②＋③＋④又は⑤＋⑥＋⑦　　　　⑧"
        '
        'lblKintowariGaku1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKintowariGaku1.Appearance = Appearance8
        Me.lblKintowariGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintowariGaku1.JustifyFull = True
        Me.lblKintowariGaku1.Location = New System.Drawing.Point(84, 974)
        Me.lblKintowariGaku1.Name = "lblKintowariGaku1"
        Me.lblKintowariGaku1.Size = New System.Drawing.Size(136, 13)
        Me.lblKintowariGaku1.TabIndex = 284
        Me.lblKintowariGaku1.Text = "納付すべき均等割額"
        '
        'lblTokubesuShichosonBun
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTokubesuShichosonBun.Appearance = Appearance9
        Me.lblTokubesuShichosonBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubesuShichosonBun.Location = New System.Drawing.Point(30, 816)
        Me.lblTokubesuShichosonBun.Name = "lblTokubesuShichosonBun"
        Me.lblTokubesuShichosonBun.Size = New System.Drawing.Size(15, 121)
        Me.lblTokubesuShichosonBun.TabIndex = 283
        Me.lblTokubesuShichosonBun.Text = "特別区∧市町村分∨"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(24, 395)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 571)
        Me.JalnorexLine38.TabIndex = 37
        Me.JalnorexLine38.TabStop = False
        '
        'txtOtherSpecialUnderKuDown
        '
        Me.txtOtherSpecialUnderKuDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderKuDown.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtOtherSpecialUnderKuDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderKuDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderKuDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderKuDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderKuDown.Location = New System.Drawing.Point(268, 933)
        Me.txtOtherSpecialUnderKuDown.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSpecialUnderKuDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderKuDown.Name = "txtOtherSpecialUnderKuDown"
        Me.txtOtherSpecialUnderKuDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherSpecialUnderKuDown.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialUnderKuDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderKuDown.TabIndex = 57
        Me.txtOtherSpecialUnderKuDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialUnderKuDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherSpecialUnderKuDown.Value = Nothing
        '
        'txtOtherSpecialUnderKuUp
        '
        Me.txtOtherSpecialUnderKuUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderKuUp.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtOtherSpecialUnderKuUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderKuUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderKuUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderKuUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderKuUp.Location = New System.Drawing.Point(268, 889)
        Me.txtOtherSpecialUnderKuUp.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSpecialUnderKuUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderKuUp.Name = "txtOtherSpecialUnderKuUp"
        Me.txtOtherSpecialUnderKuUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherSpecialUnderKuUp.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialUnderKuUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderKuUp.TabIndex = 54
        Me.txtOtherSpecialUnderKuUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialUnderKuUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherSpecialUnderKuUp.Value = Nothing
        '
        'txtOtherSpecialOverKuDown
        '
        Me.txtOtherSpecialOverKuDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverKuDown.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtOtherSpecialOverKuDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverKuDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverKuDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverKuDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverKuDown.Location = New System.Drawing.Point(268, 845)
        Me.txtOtherSpecialOverKuDown.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSpecialOverKuDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverKuDown.Name = "txtOtherSpecialOverKuDown"
        Me.txtOtherSpecialOverKuDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherSpecialOverKuDown.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialOverKuDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverKuDown.TabIndex = 50
        Me.txtOtherSpecialOverKuDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialOverKuDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherSpecialOverKuDown.Value = Nothing
        '
        'txtOtherSpecialOverKuUp
        '
        Me.txtOtherSpecialOverKuUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverKuUp.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtOtherSpecialOverKuUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverKuUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverKuUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverKuUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverKuUp.Location = New System.Drawing.Point(268, 801)
        Me.txtOtherSpecialOverKuUp.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSpecialOverKuUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverKuUp.Name = "txtOtherSpecialOverKuUp"
        Me.txtOtherSpecialOverKuUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherSpecialOverKuUp.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialOverKuUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverKuUp.TabIndex = 47
        Me.txtOtherSpecialOverKuUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialOverKuUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOtherSpecialOverKuUp.Value = Nothing
        '
        'txtOtherSpecialUnderTsukiDown
        '
        Me.txtOtherSpecialUnderTsukiDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderTsukiDown.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtOtherSpecialUnderTsukiDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderTsukiDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
