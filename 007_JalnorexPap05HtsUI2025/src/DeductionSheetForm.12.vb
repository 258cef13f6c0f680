Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
    Partial Public Class frmHtsB04
        Inherits frmHtsTreePageBase

#Region "コントロール定義"

        <DebuggerStepThrough()> _
        Private Sub InitializeComponentPart11()
            Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
            Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
            Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
            Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
            Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
            Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
            Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
            Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
            '
            'txtSokei32
            '
            Me.txtSokei32.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtSokei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtSokei32.DisabledForeColor = System.Drawing.Color.Black
            Me.txtSokei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSokei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSokei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtSokei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSokei32.Location = New System.Drawing.Point(697, 1986)
            Me.txtSokei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtSokei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtSokei32.Name = "txtSokei32"
            Me.txtSokei32.ReadOnly = True
            Me.txtSokei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtSokei32.Size = New System.Drawing.Size(116, 20)
            Me.txtSokei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSokei32.TabIndex = 0
            Me.txtSokei32.TabStop = False
            Me.txtSokei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtSokei32.Value = Nothing
            '
            'txtSokei31
            '
            Me.txtSokei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtSokei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtSokei31.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtSokei31.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtSokei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtSokei31.DisabledForeColor = System.Drawing.Color.Black
            Me.txtSokei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSokei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSokei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtSokei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSokei31.Location = New System.Drawing.Point(697, 1964)
            Me.txtSokei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtSokei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtSokei31.Name = "txtSokei31"
            Me.txtSokei31.ReadOnly = True
            Me.txtSokei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtSokei31.Size = New System.Drawing.Size(116, 20)
            Me.txtSokei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSokei31.TabIndex = 0
            Me.txtSokei31.TabStop = False
            Me.txtSokei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtSokei31.Value = Nothing
            '
            'txtSokei2
            '
            Me.txtSokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtSokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtSokei2.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtSokei2.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtSokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtSokei2.DisabledForeColor = System.Drawing.Color.Black
            Me.txtSokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtSokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSokei2.Location = New System.Drawing.Point(490, 1976)
            Me.txtSokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtSokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtSokei2.Name = "txtSokei2"
            Me.txtSokei2.ReadOnly = True
            Me.txtSokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtSokei2.Size = New System.Drawing.Size(128, 20)
            Me.txtSokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSokei2.TabIndex = 0
            Me.txtSokei2.TabStop = False
            Me.txtSokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtSokei2.Value = Nothing
            '
            'txtSokei1
            '
            Me.txtSokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtSokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtSokei1.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtSokei1.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtSokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtSokei1.DisabledForeColor = System.Drawing.Color.Black
            Me.txtSokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtSokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSokei1.Location = New System.Drawing.Point(354, 1976)
            Me.txtSokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtSokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtSokei1.Name = "txtSokei1"
            Me.txtSokei1.ReadOnly = True
            Me.txtSokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtSokei1.Size = New System.Drawing.Size(128, 20)
            Me.txtSokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSokei1.TabIndex = 0
            Me.txtSokei1.TabStop = False
            Me.txtSokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtSokei1.Value = Nothing
            '
            'JalnorexLine76
            '
            Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
            Me.JalnorexLine76.Location = New System.Drawing.Point(0, 1960)
            Me.JalnorexLine76.Name = "JalnorexLine76"
            Me.JalnorexLine76.Size = New System.Drawing.Size(828, 1)
            Me.JalnorexLine76.TabIndex = 220
            Me.JalnorexLine76.TabStop = False
            '
            'lblSokei2
            '
            Appearance65.TextHAlignAsString = "Center"
            Appearance65.TextVAlignAsString = "Middle"
            Me.lblSokei2.Appearance = Appearance65
            Me.lblSokei2.BackColorInternal = System.Drawing.Color.Transparent
            Me.lblSokei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
            Me.lblSokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblSokei2.Location = New System.Drawing.Point(328, 1965)
            Me.lblSokei2.Name = "lblSokei2"
            Me.lblSokei2.Size = New System.Drawing.Size(21, 44)
            Me.lblSokei2.TabIndex = 218
            Me.lblSokei2.Text = "45"
            '
            'lblSokei1
            '
            Appearance66.TextHAlignAsString = "Center"
            Appearance66.TextVAlignAsString = "Middle"
            Me.lblSokei1.Appearance = Appearance66
            Me.lblSokei1.BackColorInternal = System.Drawing.Color.Transparent
            Me.lblSokei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
            Me.lblSokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblSokei1.Location = New System.Drawing.Point(8, 1964)
            Me.lblSokei1.Name = "lblSokei1"
            Me.lblSokei1.Size = New System.Drawing.Size(316, 44)
            Me.lblSokei1.TabIndex = 217
            Me.lblSokei1.Text = "総　　　　　　　　　　　　　計"
            '
            'JalnorexLine75
            '
            Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
            Me.JalnorexLine75.Location = New System.Drawing.Point(0, 1597)
            Me.JalnorexLine75.Name = "JalnorexLine75"
            Me.JalnorexLine75.Size = New System.Drawing.Size(828, 1)
            Me.JalnorexLine75.TabIndex = 216
            Me.JalnorexLine75.TabStop = False
            '
            'txtNewKoshoTankohiKojo1
            '
            Me.txtNewKoshoTankohiKojo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtNewKoshoTankohiKojo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtNewKoshoTankohiKojo1.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtNewKoshoTankohiKojo1.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtNewKoshoTankohiKojo1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtNewKoshoTankohiKojo1.DisabledForeColor = System.Drawing.Color.Black
            Me.txtNewKoshoTankohiKojo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtNewKoshoTankohiKojo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtNewKoshoTankohiKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtNewKoshoTankohiKojo1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtNewKoshoTankohiKojo1.Location = New System.Drawing.Point(366, 2013)
            Me.txtNewKoshoTankohiKojo1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtNewKoshoTankohiKojo1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtNewKoshoTankohiKojo1.Name = "txtNewKoshoTankohiKojo1"
            Me.txtNewKoshoTankohiKojo1.ReadOnly = True
            Me.txtNewKoshoTankohiKojo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtNewKoshoTankohiKojo1.Size = New System.Drawing.Size(116, 20)
            Me.txtNewKoshoTankohiKojo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtNewKoshoTankohiKojo1.TabIndex = 0
            Me.txtNewKoshoTankohiKojo1.TabStop = False
            Me.txtNewKoshoTankohiKojo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtNewKoshoTankohiKojo1.Value = Nothing
            '
            'txtNewKoshoTankohiKojo2
            '
            Me.txtNewKoshoTankohiKojo2.BackColor = System.Drawing.Color.White
            Me.txtNewKoshoTankohiKojo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtNewKoshoTankohiKojo2.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtNewKoshoTankohiKojo2.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtNewKoshoTankohiKojo2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.txtNewKoshoTankohiKojo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtNewKoshoTankohiKojo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtNewKoshoTankohiKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtNewKoshoTankohiKojo2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtNewKoshoTankohiKojo2.Location = New System.Drawing.Point(711, 2013)
            Me.txtNewKoshoTankohiKojo2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtNewKoshoTankohiKojo2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtNewKoshoTankohiKojo2.Name = "txtNewKoshoTankohiKojo2"
            Me.txtNewKoshoTankohiKojo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtNewKoshoTankohiKojo2.Size = New System.Drawing.Size(102, 20)
            Me.txtNewKoshoTankohiKojo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtNewKoshoTankohiKojo2.TabIndex = 28
            Me.txtNewKoshoTankohiKojo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtNewKoshoTankohiKojo2.Value = Nothing
            '
            'lblNewKoshoTankohiKojoAsterisk
            '
            Appearance67.TextHAlignAsString = "Center"
            Appearance67.TextVAlignAsString = "Middle"
            Me.lblNewKoshoTankohiKojoAsterisk.Appearance = Appearance67
            Me.lblNewKoshoTankohiKojoAsterisk.BackColorInternal = System.Drawing.Color.Transparent
            Me.lblNewKoshoTankohiKojoAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
            Me.lblNewKoshoTankohiKojoAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblNewKoshoTankohiKojoAsterisk.Location = New System.Drawing.Point(627, 2015)
            Me.lblNewKoshoTankohiKojoAsterisk.Name = "lblNewKoshoTankohiKojoAsterisk"
            Me.lblNewKoshoTankohiKojoAsterisk.Size = New System.Drawing.Size(64, 18)
            Me.lblNewKoshoTankohiKojoAsterisk.TabIndex = 215
            Me.lblNewKoshoTankohiKojoAsterisk.Text = "※"
            '
            'lblNewKoshoTankohiKojo3
            '
            Appearance68.TextHAlignAsString = "Center"
            Appearance68.TextVAlignAsString = "Middle"
            Me.lblNewKoshoTankohiKojo3.Appearance = Appearance68
            Me.lblNewKoshoTankohiKojo3.BackColorInternal = System.Drawing.Color.Transparent
            Me.lblNewKoshoTankohiKojo3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
            Me.lblNewKoshoTankohiKojo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblNewKoshoTankohiKojo3.Location = New System.Drawing.Point(328, 2013)
            Me.lblNewKoshoTankohiKojo3.Name = "lblNewKoshoTankohiKojo3"
            Me.lblNewKoshoTankohiKojo3.Size = New System.Drawing.Size(21, 22)
            Me.lblNewKoshoTankohiKojo3.TabIndex = 213
            Me.lblNewKoshoTankohiKojo3.Text = "46"
            '
            'lblNewKoshoTankohiKojo1
            '
            Appearance69.TextVAlignAsString = "Middle"
            Me.lblNewKoshoTankohiKojo1.Appearance = Appearance69
            Me.lblNewKoshoTankohiKojo1.BackColorInternal = System.Drawing.Color.Transparent
            Me.lblNewKoshoTankohiKojo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
            Me.lblNewKoshoTankohiKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblNewKoshoTankohiKojo1.JustifyFull = True
            Me.lblNewKoshoTankohiKojo1.Location = New System.Drawing.Point(8, 2017)
            Me.lblNewKoshoTankohiKojo1.Name = "lblNewKoshoTankohiKojo1"
            Me.lblNewKoshoTankohiKojo1.Size = New System.Drawing.Size(316, 14)
            Me.lblNewKoshoTankohiKojo1.TabIndex = 211
            Me.lblNewKoshoTankohiKojo1.Text = "新鉱床探鉱費又は海外新鉱床探鉱費の特別控除額"
            '
            'txtGokei32
            '
            Me.txtGokei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtGokei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtGokei32.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtGokei32.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtGokei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtGokei32.DisabledForeColor = System.Drawing.Color.Black
            Me.txtGokei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtGokei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtGokei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtGokei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtGokei32.Location = New System.Drawing.Point(697, 1575)
            Me.txtGokei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtGokei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtGokei32.Name = "txtGokei32"
            Me.txtGokei32.ReadOnly = True
            Me.txtGokei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtGokei32.Size = New System.Drawing.Size(116, 20)
            Me.txtGokei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtGokei32.TabIndex = 0
            Me.txtGokei32.TabStop = False
            Me.txtGokei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtGokei32.Value = Nothing
            '
            'txtGokei31
            '
            Me.txtGokei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtGokei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtGokei31.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtGokei31.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtGokei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtGokei31.DisabledForeColor = System.Drawing.Color.Black
            Me.txtGokei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtGokei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtGokei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtGokei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtGokei31.Location = New System.Drawing.Point(697, 1553)
            Me.txtGokei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtGokei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtGokei31.Name = "txtGokei31"
            Me.txtGokei31.ReadOnly = True
            Me.txtGokei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtGokei31.Size = New System.Drawing.Size(116, 20)
            Me.txtGokei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtGokei31.TabIndex = 0
            Me.txtGokei31.TabStop = False
            Me.txtGokei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtGokei31.Value = Nothing
            '
            'txtGokei2
            '
            Me.txtGokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtGokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtGokei2.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtGokei2.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtGokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtGokei2.DisabledForeColor = System.Drawing.Color.Black
            Me.txtGokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtGokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtGokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtGokei2.Location = New System.Drawing.Point(490, 1563)
            Me.txtGokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtGokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtGokei2.Name = "txtGokei2"
            Me.txtGokei2.ReadOnly = True
            Me.txtGokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtGokei2.Size = New System.Drawing.Size(128, 20)
            Me.txtGokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtGokei2.TabIndex = 0
            Me.txtGokei2.TabStop = False
            Me.txtGokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtGokei2.Value = Nothing
            '
            'txtGokei1
            '
            Me.txtGokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtGokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtGokei1.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtGokei1.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtGokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtGokei1.DisabledForeColor = System.Drawing.Color.Black
            Me.txtGokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtGokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtGokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtGokei1.Location = New System.Drawing.Point(354, 1563)
            Me.txtGokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtGokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtGokei1.Name = "txtGokei1"
            Me.txtGokei1.ReadOnly = True
            Me.txtGokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtGokei1.Size = New System.Drawing.Size(128, 20)
            Me.txtGokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtGokei1.TabIndex = 0
            Me.txtGokei1.TabStop = False
            Me.txtGokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtGokei1.Value = Nothing
            '
            'lblGokeiAsterisk
            '
            Appearance70.TextVAlignAsString = "Middle"
            Me.lblGokeiAsterisk.Appearance = Appearance70
            Me.lblGokeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
            Me.lblGokeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
            Me.lblGokeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblGokeiAsterisk.Location = New System.Drawing.Point(626, 1554)
            Me.lblGokeiAsterisk.Name = "lblGokeiAsterisk"
            Me.lblGokeiAsterisk.Size = New System.Drawing.Size(68, 18)
            Me.lblGokeiAsterisk.TabIndex = 209
            Me.lblGokeiAsterisk.Text = "外 ※"
            '
            'lblGokei2
            '
            Appearance71.TextHAlignAsString = "Center"
            Appearance71.TextVAlignAsString = "Middle"
            Me.lblGokei2.Appearance = Appearance71
            Me.lblGokei2.BackColorInternal = System.Drawing.Color.Transparent
            Me.lblGokei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
            Me.lblGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblGokei2.Location = New System.Drawing.Point(328, 1551)
            Me.lblGokei2.Name = "lblGokei2"
            Me.lblGokei2.Size = New System.Drawing.Size(21, 44)
            Me.lblGokei2.TabIndex = 208
            Me.lblGokei2.Text = "34"
            '
            'lblGokei1
            '
            Appearance72.TextHAlignAsString = "Center"
            Appearance72.TextVAlignAsString = "Middle"
            Me.lblGokei1.Appearance = Appearance72
            Me.lblGokei1.BackColorInternal = System.Drawing.Color.Transparent
            Me.lblGokei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
            Me.lblGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblGokei1.Location = New System.Drawing.Point(8, 1551)
            Me.lblGokei1.Name = "lblGokei1"
            Me.lblGokei1.Size = New System.Drawing.Size(316, 44)
            Me.lblGokei1.TabIndex = 207
            Me.lblGokei1.Text = "合　　　　　　　　　　　　　計"
            '
            'txtKumiaiSonshitsuGaku2
            '
            Me.txtKumiaiSonshitsuGaku2.BackColor = System.Drawing.Color.White
            Me.txtKumiaiSonshitsuGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtKumiaiSonshitsuGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.AllValues
            Me.txtKumiaiSonshitsuGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtKumiaiSonshitsuGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.txtKumiaiSonshitsuGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtKumiaiSonshitsuGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtKumiaiSonshitsuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtKumiaiSonshitsuGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtKumiaiSonshitsuGaku2.Location = New System.Drawing.Point(490, 1496)
            Me.txtKumiaiSonshitsuGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtKumiaiSonshitsuGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtKumiaiSonshitsuGaku2.Name = "txtKumiaiSonshitsuGaku2"
            Me.txtKumiaiSonshitsuGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        End Sub

#End Region

    End Class
End Namespace
