Partial Class frmHtsB06x10
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''コンポーネント デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance_Center_Middle As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Middle As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Middle_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Bottom As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Bottom_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Bottom_2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Bottom_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Top As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance_Center_Middle_18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblZeigakuKojoRateResult4
        '
        Me.lblZeigakuKojoRateResult4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRateResult4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateResult4.Location = New System.Drawing.Point(24, 910)
        Me.lblZeigakuKojoRateResult4.Name = "lblZeigakuKojoRateResult4"
        Me.lblZeigakuKojoRateResult4.Size = New System.Drawing.Size(226, 20)
        Me.lblZeigakuKojoRateResult4.TabIndex = 2131
        Me.lblZeigakuKojoRateResult4.Text = "(0.17を超える場合は0.17)"
        '
        'txtZeigakuKojoRateResult
        '
        Me.txtZeigakuKojoRateResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRateResult.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKojoRateResult.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtZeigakuKojoRateResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigakuKojoRateResult.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRateResult.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigakuKojoRateResult.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRateResult.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRateResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKojoRateResult.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRateResult.Location = New System.Drawing.Point(318, 874)
        Me.txtZeigakuKojoRateResult.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZeigakuKojoRateResult.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZeigakuKojoRateResult.Name = "txtZeigakuKojoRateResult"
        Me.txtZeigakuKojoRateResult.ReadOnly = True
        Me.txtZeigakuKojoRateResult.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuKojoRateResult.Size = New System.Drawing.Size(60, 20)
        Me.txtZeigakuKojoRateResult.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRateResult.TabIndex = 11
        Me.txtZeigakuKojoRateResult.TabStop = False
        Me.txtZeigakuKojoRateResult.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuKojoRateResult.Value = Nothing
        '
        'lblZeigakuKojoRateResultNo
        '
        Appearance_Center_Middle.TextHAlignAsString = "Center"
        Appearance_Center_Middle.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateResultNo.Appearance = Appearance_Center_Middle
        Me.lblZeigakuKojoRateResultNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRateResultNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateResultNo.Location = New System.Drawing.Point(253, 836)
        Me.lblZeigakuKojoRateResultNo.Name = "lblZeigakuKojoRateResultNo"
        Me.lblZeigakuKojoRateResultNo.Size = New System.Drawing.Size(21, 92)
        Me.lblZeigakuKojoRateResultNo.TabIndex = 2129
        Me.lblZeigakuKojoRateResultNo.Text = "12"
        '
        'lblZeigakuKojoRateResult3
        '
        Appearance_Center_Middle_1.TextHAlignAsString = "Center"
        Appearance_Center_Middle_1.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateResult3.Appearance = Appearance_Center_Middle_1
        Me.lblZeigakuKojoRateResult3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRateResult3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateResult3.Location = New System.Drawing.Point(24, 886)
        Me.lblZeigakuKojoRateResult3.Name = "lblZeigakuKojoRateResult3"
        Me.lblZeigakuKojoRateResult3.Size = New System.Drawing.Size(226, 20)
        Me.lblZeigakuKojoRateResult3.TabIndex = 2128
        Me.lblZeigakuKojoRateResult3.Text = "(小数点以下3位未満切捨て)"
        '
        'lblZeigakuKojoRateResult1
        '
        Appearance_Middle.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateResult1.Appearance = Appearance_Middle
        Me.lblZeigakuKojoRateResult1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateResult1.JustifyFull = True
        Me.lblZeigakuKojoRateResult1.Location = New System.Drawing.Point(24, 836)
        Me.lblZeigakuKojoRateResult1.Name = "lblZeigakuKojoRateResult1"
        Me.lblZeigakuKojoRateResult1.Size = New System.Drawing.Size(226, 25)
        Me.lblZeigakuKojoRateResult1.TabIndex = 2127
        Me.lblZeigakuKojoRateResult1.Text = "税額控除割合"
        '
        'txtZeigakuKojoRate
        '
        Me.txtZeigakuKojoRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKojoRate.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtZeigakuKojoRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigakuKojoRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRate.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigakuKojoRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKojoRate.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRate.Location = New System.Drawing.Point(317, 678)
        Me.txtZeigakuKojoRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZeigakuKojoRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKojoRate.Name = "txtZeigakuKojoRate"
        Me.txtZeigakuKojoRate.ReadOnly = True
        Me.txtZeigakuKojoRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuKojoRate.Size = New System.Drawing.Size(60, 20)
        Me.txtZeigakuKojoRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRate.TabIndex = 9
        Me.txtZeigakuKojoRate.TabStop = False
        Me.txtZeigakuKojoRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuKojoRate.Value = Nothing
        '
        'txtZogenShikenKenkyuhiRate
        '
        Me.txtZogenShikenKenkyuhiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZogenShikenKenkyuhiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtZogenShikenKenkyuhiRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZogenShikenKenkyuhiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRate.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZogenShikenKenkyuhiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZogenShikenKenkyuhiRate.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRate.Location = New System.Drawing.Point(318, 421)
        Me.txtZogenShikenKenkyuhiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZogenShikenKenkyuhiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZogenShikenKenkyuhiRate.Name = "txtZogenShikenKenkyuhiRate"
        Me.txtZogenShikenKenkyuhiRate.ReadOnly = True
        Me.txtZogenShikenKenkyuhiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZogenShikenKenkyuhiRate.Size = New System.Drawing.Size(60, 20)
        Me.txtZogenShikenKenkyuhiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRate.TabIndex = 6
        Me.txtZogenShikenKenkyuhiRate.TabStop = False
        Me.txtZogenShikenKenkyuhiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZogenShikenKenkyuhiRate.Value = Nothing
        '
        'txtZogenShikenKenkyuhi
        '
        Me.txtZogenShikenKenkyuhi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZogenShikenKenkyuhi.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtZogenShikenKenkyuhi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZogenShikenKenkyuhi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZogenShikenKenkyuhi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZogenShikenKenkyuhi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhi.Location = New System.Drawing.Point(282, 350)
        Me.txtZogenShikenKenkyuhi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZogenShikenKenkyuhi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZogenShikenKenkyuhi.Name = "txtZogenShikenKenkyuhi"
        Me.txtZogenShikenKenkyuhi.ReadOnly = True
        Me.txtZogenShikenKenkyuhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZogenShikenKenkyuhi.Size = New System.Drawing.Size(130, 20)
        Me.txtZogenShikenKenkyuhi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhi.TabIndex = 5
        Me.txtZogenShikenKenkyuhi.TabStop = False
        Me.txtZogenShikenKenkyuhi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZogenShikenKenkyuhi.Value = Nothing
        '
        'txtHikakuShikenKenkyuhi
        '
        Me.txtHikakuShikenKenkyuhi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuShikenKenkyuhi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuShikenKenkyuhi.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtHikakuShikenKenkyuhi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHikakuShikenKenkyuhi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuShikenKenkyuhi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHikakuShikenKenkyuhi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuShikenKenkyuhi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuShikenKenkyuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuShikenKenkyuhi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuShikenKenkyuhi.Location = New System.Drawing.Point(282, 282)
        Me.txtHikakuShikenKenkyuhi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuShikenKenkyuhi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuShikenKenkyuhi.Name = "txtHikakuShikenKenkyuhi"
        Me.txtHikakuShikenKenkyuhi.ReadOnly = True
        Me.txtHikakuShikenKenkyuhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuShikenKenkyuhi.Size = New System.Drawing.Size(130, 20)
        Me.txtHikakuShikenKenkyuhi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuShikenKenkyuhi.TabIndex = 4
        Me.txtHikakuShikenKenkyuhi.TabStop = False
        Me.txtHikakuShikenKenkyuhi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuShikenKenkyuhi.Value = Nothing
        '
        'lblZeigakuKojoRate10
        '
        Appearance_Center_Middle_4.TextHAlignAsString = "Center"
        Appearance_Center_Middle_4.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate10.Appearance = Appearance_Center_Middle_4
        Me.lblZeigakuKojoRate10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRate10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate10.Location = New System.Drawing.Point(24, 707)
        Me.lblZeigakuKojoRate10.Name = "lblZeigakuKojoRate10"
        Me.lblZeigakuKojoRate10.Size = New System.Drawing.Size(226, 20)
        Me.lblZeigakuKojoRate10.TabIndex = 2126
        Me.lblZeigakuKojoRate10.Text = "又は(5)＝0の場合は0.12)"
        '
        'lblZeigakuKojoRate9
        '
        Appearance_Center_Middle_5.TextHAlignAsString = "Center"
        Appearance_Center_Middle_5.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate9.Appearance = Appearance_Center_Middle_5
        Me.lblZeigakuKojoRate9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRate9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate9.Location = New System.Drawing.Point(24, 687)
        Me.lblZeigakuKojoRate9.Name = "lblZeigakuKojoRate9"
        Me.lblZeigakuKojoRate9.Size = New System.Drawing.Size(226, 20)
        Me.lblZeigakuKojoRate9.TabIndex = 2125
        Me.lblZeigakuKojoRate9.Text = "(0.12未満の場合、設立事業年度の場合"
        '
        'lblZeigakuKijunWariai
        '
        Appearance_Center_Middle_6.TextHAlignAsString = "Center"
        Appearance_Center_Middle_6.TextVAlignAsString = "Middle"
        Me.lblZeigakuKijunWariai.Appearance = Appearance_Center_Middle_6
        Me.lblZeigakuKijunWariai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKijunWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKijunWariai.Location = New System.Drawing.Point(2, 470)
        Me.lblZeigakuKijunWariai.Name = "lblZeigakuKijunWariai"
        Me.lblZeigakuKijunWariai.Size = New System.Drawing.Size(20, 160)
        Me.lblZeigakuKijunWariai.TabIndex = 2130
        Me.lblZeigakuKijunWariai.Text = "試験研究費割合の計算"
        '
        'linJalnorexLine21
        '
        Me.linJalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linJalnorexLine21.Location = New System.Drawing.Point(123, 606)
        Me.linJalnorexLine21.Name = "linJalnorexLine21"
        Me.linJalnorexLine21.Size = New System.Drawing.Size(24, 1)
        Me.linJalnorexLine21.TabIndex = 2137
        Me.linJalnorexLine21.TabStop = False
        '
        'lblHeikinUriageKingaku1
        '
        Appearance_Center_Middle_7.TextHAlignAsString = "Center"
        Appearance_Center_Middle_7.TextVAlignAsString = "Middle"
        Me.lblHeikinUriageKingaku1.Appearance = Appearance_Center_Middle_7
        Me.lblHeikinUriageKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeikinUriageKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeikinUriageKingaku1.JustifyFull = True
        Me.lblHeikinUriageKingaku1.Location = New System.Drawing.Point(24, 483)
        Me.lblHeikinUriageKingaku1.Name = "lblHeikinUriageKingaku1"
        Me.lblHeikinUriageKingaku1.Size = New System.Drawing.Size(226, 25)
        Me.lblHeikinUriageKingaku1.TabIndex = 2132
        Me.lblHeikinUriageKingaku1.Text = "平均売上金額"
        '
        'lblHeikinUriageKingaku2
        '
        Appearance_Center_Middle_8.TextHAlignAsString = "Center"
        Appearance_Center_Middle_8.TextVAlignAsString = "Middle"
        Me.lblHeikinUriageKingaku2.Appearance = Appearance_Center_Middle_8
        Me.lblHeikinUriageKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeikinUriageKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeikinUriageKingaku2.Location = New System.Drawing.Point(24, 514)
        Me.lblHeikinUriageKingaku2.Name = "lblHeikinUriageKingaku2"
        Me.lblHeikinUriageKingaku2.Size = New System.Drawing.Size(226, 20)
        Me.lblHeikinUriageKingaku2.TabIndex = 2133
        Me.lblHeikinUriageKingaku2.Text = "（別表六(十一)｢10｣）"
        '
        'lblShikenKenkyuhiRate2
        '
        Appearance_Center_Middle_9.TextHAlignAsString = "Center"
        Appearance_Center_Middle_9.TextVAlignAsString = "Middle"
        Me.lblShikenKenkyuhiRate2.Appearance = Appearance_Center_Middle_9
        Me.lblShikenKenkyuhiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenKenkyuhiRate2.Location = New System.Drawing.Point(120, 586)
        Me.lblShikenKenkyuhiRate2.Name = "lblShikenKenkyuhiRate2"
        Me.lblShikenKenkyuhiRate2.Size = New System.Drawing.Size(32, 20)
        Me.lblShikenKenkyuhiRate2.TabIndex = 2135
        Me.lblShikenKenkyuhiRate2.Text = "(1)"
        '
        'lblZeigakuKojoRate1
        '
        Appearance_Middle_1.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate1.Appearance = Appearance_Middle_1
        Me.lblZeigakuKojoRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate1.JustifyFull = True
        Me.lblZeigakuKojoRate1.Location = New System.Drawing.Point(24, 655)
        Me.lblZeigakuKojoRate1.Name = "lblZeigakuKojoRate1"
        Me.lblZeigakuKojoRate1.Size = New System.Drawing.Size(226, 25)
        Me.lblZeigakuKojoRate1.TabIndex = 2110
        Me.lblZeigakuKojoRate1.Text = "割増前税額控除割合"
        '
        'lblShikenKenkyuhiRate1
        '
        Appearance_Center_Middle_10.TextHAlignAsString = "Center"
        Appearance_Center_Middle_10.TextVAlignAsString = "Middle"
        Me.lblShikenKenkyuhiRate1.Appearance = Appearance_Center_Middle_10
        Me.lblShikenKenkyuhiRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShikenKenkyuhiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenKenkyuhiRate1.JustifyFull = True
        Me.lblShikenKenkyuhiRate1.Location = New System.Drawing.Point(24, 560)
        Me.lblShikenKenkyuhiRate1.Name = "lblShikenKenkyuhiRate1"
        Me.lblShikenKenkyuhiRate1.Size = New System.Drawing.Size(226, 25)
        Me.lblShikenKenkyuhiRate1.TabIndex = 2134
        Me.lblShikenKenkyuhiRate1.Text = "試験研究費割合"
        '
        'lblShikenKenkyuhiRate3
        '
        Appearance_Center_Middle_11.TextHAlignAsString = "Center"
        Appearance_Center_Middle_11.TextVAlignAsString = "Middle"
        Me.lblShikenKenkyuhiRate3.Appearance = Appearance_Center_Middle_11
        Me.lblShikenKenkyuhiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenKenkyuhiRate3.Location = New System.Drawing.Point(120, 610)
        Me.lblShikenKenkyuhiRate3.Name = "lblShikenKenkyuhiRate3"
        Me.lblShikenKenkyuhiRate3.Size = New System.Drawing.Size(32, 20)
        Me.lblShikenKenkyuhiRate3.TabIndex = 2136
        Me.lblShikenKenkyuhiRate3.Text = "(8)"
        '
        'linJalnorexLine5
        '
        Me.linJalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linJalnorexLine5.Location = New System.Drawing.Point(127, 441)
        Me.linJalnorexLine5.Name = "linJalnorexLine5"
        Me.linJalnorexLine5.Size = New System.Drawing.Size(24, 1)
        Me.linJalnorexLine5.TabIndex = 2109
        Me.linJalnorexLine5.TabStop = False
        '
        'lblZogenShikenKenkyuhiRate2
        '
        Appearance_Center_Bottom.TextHAlignAsString = "Center"
        Appearance_Center_Bottom.TextVAlignAsString = "Bottom"
        Me.lblZogenShikenKenkyuhiRate2.Appearance = Appearance_Center_Bottom
        Me.lblZogenShikenKenkyuhiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRate2.Location = New System.Drawing.Point(126, 421)
        Me.lblZogenShikenKenkyuhiRate2.Name = "lblZogenShikenKenkyuhiRate2"
        Me.lblZogenShikenKenkyuhiRate2.Size = New System.Drawing.Size(27, 20)
        Me.lblZogenShikenKenkyuhiRate2.TabIndex = 2107
        Me.lblZogenShikenKenkyuhiRate2.Text = "(6)"
        '
        'lblZogenShikenKenkyuhiRate1
        '
        Appearance_Center_Bottom_1.TextHAlignAsString = "Center"
        Appearance_Center_Bottom_1.TextVAlignAsString = "Bottom"
        Me.lblZogenShikenKenkyuhiRate1.Appearance = Appearance_Center_Bottom_1
        Me.lblZogenShikenKenkyuhiRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRate1.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRate1.Location = New System.Drawing.Point(24, 398)
        Me.lblZogenShikenKenkyuhiRate1.Name = "lblZogenShikenKenkyuhiRate1"
        Me.lblZogenShikenKenkyuhiRate1.Size = New System.Drawing.Size(226, 25)
        Me.lblZogenShikenKenkyuhiRate1.TabIndex = 43
        Me.lblZogenShikenKenkyuhiRate1.Text = "増減試験研究費割合"
        '
        'lblZogenShikenKenkyuhi1
        '
        Appearance_Center_Bottom_2.TextHAlignAsString = "Center"
        Appearance_Center_Bottom_2.TextVAlignAsString = "Bottom"
        Me.lblZogenShikenKenkyuhi1.Appearance = Appearance_Center_Bottom_2
        Me.lblZogenShikenKenkyuhi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhi1.JustifyFull = True
        Me.lblZogenShikenKenkyuhi1.Location = New System.Drawing.Point(24, 340)
        Me.lblZogenShikenKenkyuhi1.Name = "lblZogenShikenKenkyuhi1"
        Me.lblZogenShikenKenkyuhi1.Size = New System.Drawing.Size(226, 25)
        Me.lblZogenShikenKenkyuhi1.TabIndex = 41
        Me.lblZogenShikenKenkyuhi1.Text = "増減試験研究費の額"
        '
        'lblZogenShikenKenkyuhi2
        '
        Appearance_Center_Middle_12.TextHAlignAsString = "Center"
        Appearance_Center_Middle_12.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhi2.Appearance = Appearance_Center_Middle_12
        Me.lblZogenShikenKenkyuhi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhi2.Location = New System.Drawing.Point(24, 368)
        Me.lblZogenShikenKenkyuhi2.Name = "lblZogenShikenKenkyuhi2"
        Me.lblZogenShikenKenkyuhi2.Size = New System.Drawing.Size(226, 20)
        Me.lblZogenShikenKenkyuhi2.TabIndex = 42
        Me.lblZogenShikenKenkyuhi2.Text = "(1)－(5)"
        '
        'lblHikakuShikenKenkyuhi1
        '
        Appearance_Center_Bottom_3.TextHAlignAsString = "Center"
        Appearance_Center_Bottom_3.TextVAlignAsString = "Bottom"
        Me.lblHikakuShikenKenkyuhi1.Appearance = Appearance_Center_Bottom_3
        Me.lblHikakuShikenKenkyuhi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuShikenKenkyuhi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuShikenKenkyuhi1.JustifyFull = True
        Me.lblHikakuShikenKenkyuhi1.Location = New System.Drawing.Point(24, 271)
        Me.lblHikakuShikenKenkyuhi1.Name = "lblHikakuShikenKenkyuhi1"
        Me.lblHikakuShikenKenkyuhi1.Size = New System.Drawing.Size(226, 25)
        Me.lblHikakuShikenKenkyuhi1.TabIndex = 39
        Me.lblHikakuShikenKenkyuhi1.Text = "比較試験研究費の額"
        '
        'lblHikakuShikenKenkyuhi2
        '
        Appearance_Center_Middle_2.TextHAlignAsString = "Center"
        Appearance_Center_Middle_2.TextVAlignAsString = "Middle"
        Me.lblHikakuShikenKenkyuhi2.Appearance = Appearance_Center_Middle_2
        Me.lblHikakuShikenKenkyuhi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuShikenKenkyuhi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuShikenKenkyuhi2.Location = New System.Drawing.Point(24, 299)
        Me.lblHikakuShikenKenkyuhi2.Name = "lblHikakuShikenKenkyuhi2"
        Me.lblHikakuShikenKenkyuhi2.Size = New System.Drawing.Size(226, 20)
        Me.lblHikakuShikenKenkyuhi2.TabIndex = 40
        Me.lblHikakuShikenKenkyuhi2.Text = "（別表六(十一)｢5｣）"
        '
        'lblZeigakuKojoWariai
        '
        Appearance_Center_Middle_3.TextHAlignAsString = "Center"
        Appearance_Center_Middle_3.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoWariai.Appearance = Appearance_Center_Middle_3
        Me.lblZeigakuKojoWariai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoWariai.Location = New System.Drawing.Point(2, 621)
        Me.lblZeigakuKojoWariai.Name = "lblZeigakuKojoWariai"
        Me.lblZeigakuKojoWariai.Size = New System.Drawing.Size(20, 310)
        Me.lblZeigakuKojoWariai.TabIndex = 38
        Me.lblZeigakuKojoWariai.Text = "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "割" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'lblKojoTaishoShikenKenkyuhi
        '
        Appearance_Center_Middle_13.TextHAlignAsString = "Center"
        Appearance_Center_Middle_13.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoShikenKenkyuhi.Appearance = Appearance_Center_Middle_13
        Me.lblKojoTaishoShikenKenkyuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoShikenKenkyuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoShikenKenkyuhi.Location = New System.Drawing.Point(2, 69)
        Me.lblKojoTaishoShikenKenkyuhi.Name = "lblKojoTaishoShikenKenkyuhi"
        Me.lblKojoTaishoShikenKenkyuhi.Size = New System.Drawing.Size(20, 184)
        Me.lblKojoTaishoShikenKenkyuhi.TabIndex = 0
        Me.lblKojoTaishoShikenKenkyuhi.Text = "控除対象試験研究費の額の計算"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 256)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine48.TabIndex = 0
        Me.JalnorexLine48.TabStop = False
        '
        'lblKojoTaishoShikenKenkyuhiGaku2
        '
        Appearance_Center_Top.TextHAlignAsString = "Center"
        Appearance_Center_Top.TextVAlignAsString = "Top"
        Me.lblKojoTaishoShikenKenkyuhiGaku2.Appearance = Appearance_Center_Top
        Me.lblKojoTaishoShikenKenkyuhiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoShikenKenkyuhiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoShikenKenkyuhiGaku2.Location = New System.Drawing.Point(24, 233)
        Me.lblKojoTaishoShikenKenkyuhiGaku2.Name = "lblKojoTaishoShikenKenkyuhiGaku2"
        Me.lblKojoTaishoShikenKenkyuhiGaku2.Size = New System.Drawing.Size(226, 24)
        Me.lblKojoTaishoShikenKenkyuhiGaku2.TabIndex = 23
        Me.lblKojoTaishoShikenKenkyuhiGaku2.Text = "(2)＋(3)"
        '
        'lblZogenShikenKenkyuhiWariai
        '
        Appearance_Center_Middle_18.TextHAlignAsString = "Center"
        Appearance_Center_Middle_18.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiWariai.Appearance = Appearance_Center_Middle_18
        Me.lblZogenShikenKenkyuhiWariai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiWariai.Location = New System.Drawing.Point(2, 261)
        Me.lblZogenShikenKenkyuhiWariai.Name = "lblZogenShikenKenkyuhiWariai"
        Me.lblZogenShikenKenkyuhiWariai.Size = New System.Drawing.Size(20, 201)
        Me.lblZogenShikenKenkyuhiWariai.TabIndex = 28
        Me.lblZogenShikenKenkyuhiWariai.Text = "増減試験研究費割合の計算"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(22, 62)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 874)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(22, 397)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(396, 1)
        Me.JalnorexLine46.TabIndex = 0
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.LineWidth = 2

    End Sub
End Class
