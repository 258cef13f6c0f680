Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTogaiHojinAllJugyoinsu
        '
        Me.lblTogaiHojinAllJugyoinsu.Location = New System.Drawing.Point(489, 744)
        Me.lblTogaiHojinAllJugyoinsu.Name = "lblTogaiHojinAllJugyoinsu"
        Me.lblTogaiHojinAllJugyoinsu.Size = New System.Drawing.Size(111, 26)
        Me.lblTogaiHojinAllJugyoinsu.TabIndex = 1861
        Me.lblTogaiHojinAllJugyoinsu.Text = "当該法人の全従業者数"
        '
        'lblTogaiShityosonJugyoinsu2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTogaiShityosonJugyoinsu2.Appearance = Appearance24
        Me.lblTogaiShityosonJugyoinsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTogaiShityosonJugyoinsu2.JustifyFull = True
        Me.lblTogaiShityosonJugyoinsu2.Location = New System.Drawing.Point(601, 758)
        Me.lblTogaiShityosonJugyoinsu2.Name = "lblTogaiShityosonJugyoinsu2"
        Me.lblTogaiShityosonJugyoinsu2.Size = New System.Drawing.Size(110, 14)
        Me.lblTogaiShityosonJugyoinsu2.TabIndex = 1858
        Me.lblTogaiShityosonJugyoinsu2.Text = "村分の従業者数"
        '
        'lblTogaiShityosonJugyoinsu1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblTogaiShityosonJugyoinsu1.Appearance = Appearance25
        Me.lblTogaiShityosonJugyoinsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTogaiShityosonJugyoinsu1.JustifyFull = True
        Me.lblTogaiShityosonJugyoinsu1.Location = New System.Drawing.Point(601, 745)
        Me.lblTogaiShityosonJugyoinsu1.Name = "lblTogaiShityosonJugyoinsu1"
        Me.lblTogaiShityosonJugyoinsu1.Size = New System.Drawing.Size(110, 14)
        Me.lblTogaiShityosonJugyoinsu1.TabIndex = 1857
        Me.lblTogaiShityosonJugyoinsu1.Text = "左のうち当該市町"
        '
        'txtTogaiShityosonJugyoinsu1
        '
        Me.txtTogaiShityosonJugyoinsu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTogaiShityosonJugyoinsu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogaiShityosonJugyoinsu1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTogaiShityosonJugyoinsu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTogaiShityosonJugyoinsu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTogaiShityosonJugyoinsu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTogaiShityosonJugyoinsu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtTogaiShityosonJugyoinsu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTogaiShityosonJugyoinsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogaiShityosonJugyoinsu1.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtTogaiShityosonJugyoinsu1.Location = New System.Drawing.Point(605, 789)
        Me.txtTogaiShityosonJugyoinsu1.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtTogaiShityosonJugyoinsu1.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtTogaiShityosonJugyoinsu1.Name = "txtTogaiShityosonJugyoinsu1"
        Me.txtTogaiShityosonJugyoinsu1.ReadOnly = True
        Me.txtTogaiShityosonJugyoinsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTogaiShityosonJugyoinsu1.Size = New System.Drawing.Size(102, 21)
        Me.txtTogaiShityosonJugyoinsu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTogaiShityosonJugyoinsu1.TabIndex = 41
        Me.txtTogaiShityosonJugyoinsu1.TabStop = False
        Me.txtTogaiShityosonJugyoinsu1.Value = Nothing
        '
        'lblBunkatsuKijun
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblBunkatsuKijun.Appearance = Appearance26
        Me.lblBunkatsuKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunkatsuKijun.JustifyFull = True
        Me.lblBunkatsuKijun.JustifyPaddingLeft = 40
        Me.lblBunkatsuKijun.JustifyPaddingRight = 40
        Me.lblBunkatsuKijun.Location = New System.Drawing.Point(489, 723)
        Me.lblBunkatsuKijun.Name = "lblBunkatsuKijun"
        Me.lblBunkatsuKijun.Size = New System.Drawing.Size(222, 20)
        Me.lblBunkatsuKijun.TabIndex = 1853
        Me.lblBunkatsuKijun.Text = "分割基準"
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine79.Location = New System.Drawing.Point(2, 743)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(709, 1)
        Me.JalnorexLine79.TabIndex = 1852
        Me.JalnorexLine79.TabStop = False
        '
        'lblZeiritsuTekiyoJugyoinsu3
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblZeiritsuTekiyoJugyoinsu3.Appearance = Appearance27
        Me.lblZeiritsuTekiyoJugyoinsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuTekiyoJugyoinsu3.JustifyFull = True
        Me.lblZeiritsuTekiyoJugyoinsu3.Location = New System.Drawing.Point(712, 755)
        Me.lblZeiritsuTekiyoJugyoinsu3.Name = "lblZeiritsuTekiyoJugyoinsu3"
        Me.lblZeiritsuTekiyoJugyoinsu3.Size = New System.Drawing.Size(111, 15)
        Me.lblZeiritsuTekiyoJugyoinsu3.TabIndex = 1850
        Me.lblZeiritsuTekiyoJugyoinsu3.Text = "用いる従業者数"
        '
        'lblZeiritsuTekiyoJugyoinsu2
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblZeiritsuTekiyoJugyoinsu2.Appearance = Appearance28
        Me.lblZeiritsuTekiyoJugyoinsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuTekiyoJugyoinsu2.JustifyFull = True
        Me.lblZeiritsuTekiyoJugyoinsu2.Location = New System.Drawing.Point(712, 740)
        Me.lblZeiritsuTekiyoJugyoinsu2.Name = "lblZeiritsuTekiyoJugyoinsu2"
        Me.lblZeiritsuTekiyoJugyoinsu2.Size = New System.Drawing.Size(111, 15)
        Me.lblZeiritsuTekiyoJugyoinsu2.TabIndex = 1849
        Me.lblZeiritsuTekiyoJugyoinsu2.Text = "割の税率適用区分に"
        '
        'lblZeiritsuTekiyoJugyoinsu1
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblZeiritsuTekiyoJugyoinsu1.Appearance = Appearance29
        Me.lblZeiritsuTekiyoJugyoinsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuTekiyoJugyoinsu1.JustifyFull = True
        Me.lblZeiritsuTekiyoJugyoinsu1.Location = New System.Drawing.Point(712, 725)
        Me.lblZeiritsuTekiyoJugyoinsu1.Name = "lblZeiritsuTekiyoJugyoinsu1"
        Me.lblZeiritsuTekiyoJugyoinsu1.Size = New System.Drawing.Size(111, 15)
        Me.lblZeiritsuTekiyoJugyoinsu1.TabIndex = 1848
        Me.lblZeiritsuTekiyoJugyoinsu1.Text = "当該市町村分の均等"
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine77.Location = New System.Drawing.Point(711, 721)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(1, 157)
        Me.JalnorexLine77.TabIndex = 1847
        Me.JalnorexLine77.TabStop = False
        '
        'txtZeiritsuTekiyoJugyoinsu1
        '
        Me.txtZeiritsuTekiyoJugyoinsu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuTekiyoJugyoinsu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsuTekiyoJugyoinsu1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsuTekiyoJugyoinsu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeiritsuTekiyoJugyoinsu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuTekiyoJugyoinsu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsuTekiyoJugyoinsu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtZeiritsuTekiyoJugyoinsu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuTekiyoJugyoinsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuTekiyoJugyoinsu1.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtZeiritsuTekiyoJugyoinsu1.Location = New System.Drawing.Point(715, 789)
        Me.txtZeiritsuTekiyoJugyoinsu1.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtZeiritsuTekiyoJugyoinsu1.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtZeiritsuTekiyoJugyoinsu1.Name = "txtZeiritsuTekiyoJugyoinsu1"
        Me.txtZeiritsuTekiyoJugyoinsu1.ReadOnly = True
        Me.txtZeiritsuTekiyoJugyoinsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuTekiyoJugyoinsu1.Size = New System.Drawing.Size(103, 21)
        Me.txtZeiritsuTekiyoJugyoinsu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuTekiyoJugyoinsu1.TabIndex = 42
        Me.txtZeiritsuTekiyoJugyoinsu1.TabStop = False
        Me.txtZeiritsuTekiyoJugyoinsu1.Value = Nothing
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine76.Location = New System.Drawing.Point(2, 721)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine76.TabIndex = 1845
        Me.JalnorexLine76.TabStop = False
        '
        'txtSashihiki
        '
        Me.txtSashihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihiki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSashihiki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihiki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihiki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihiki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.Location = New System.Drawing.Point(682, 694)
        Me.txtSashihiki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihiki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihiki.Name = "txtSashihiki"
        Me.txtSashihiki.ReadOnly = True
        Me.txtSashihiki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihiki.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihiki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.TabIndex = 38
        Me.txtSashihiki.TabStop = False
        Me.txtSashihiki.Value = Nothing
        '
        'lblSashihiki2
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblSashihiki2.Appearance = Appearance30
        Me.lblSashihiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihiki2.JustifyFull = True
        Me.lblSashihiki2.JustifyPaddingRight = 10
        Me.lblSashihiki2.Location = New System.Drawing.Point(80, 691)
        Me.lblSashihiki2.Name = "lblSashihiki2"
        Me.lblSashihiki2.Size = New System.Drawing.Size(46, 27)
        Me.lblSashihiki2.TabIndex = 1843
        Me.lblSashihiki2.Text = "⑳-"
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine75.Location = New System.Drawing.Point(2, 718)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine75.TabIndex = 1839
        Me.JalnorexLine75.TabStop = False
        '
        'txtMikomiNofugaku
        '
        Me.txtMikomiNofugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMikomiNofugaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtMikomiNofugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMikomiNofugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMikomiNofugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMikomiNofugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMikomiNofugaku.Location = New System.Drawing.Point(682, 666)
        Me.txtMikomiNofugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMikomiNofugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMikomiNofugaku.Name = "txtMikomiNofugaku"
        Me.txtMikomiNofugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMikomiNofugaku.Size = New System.Drawing.Size(137, 21)
        Me.txtMikomiNofugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMikomiNofugaku.TabIndex = 37
        Me.txtMikomiNofugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtMikomiNofugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtMikomiNofugaku.Value = Nothing
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine71.Location = New System.Drawing.Point(656, 528)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine71.TabIndex = 1817
        Me.JalnorexLine71.TabStop = False
        '
        'ShoriLabelNo18
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.ShoriLabelNo18.Appearance = Appearance31
        Me.ShoriLabelNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ShoriLabelNo18.Location = New System.Drawing.Point(660, 636)
        Me.ShoriLabelNo18.Name = "ShoriLabelNo18"
        Me.ShoriLabelNo18.Size = New System.Drawing.Size(18, 26)
        Me.ShoriLabelNo18.TabIndex = 1831
        Me.ShoriLabelNo18.Text = "⑳"
        '
        'lblNofuShityosonminzei2
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblNofuShityosonminzei2.Appearance = Appearance32
        Me.lblNofuShityosonminzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuShityosonminzei2.JustifyFull = True
        Me.lblNofuShityosonminzei2.JustifyPaddingRight = 10
        Me.lblNofuShityosonminzei2.Location = New System.Drawing.Point(376, 635)
        Me.lblNofuShityosonminzei2.Name = "lblNofuShityosonminzei2"
        Me.lblNofuShityosonminzei2.Size = New System.Drawing.Size(59, 27)
        Me.lblNofuShityosonminzei2.TabIndex = 1830
        Me.lblNofuShityosonminzei2.Text = "⑮+⑲"
        '
        'txtNofuKintoWarigaku
        '
        Me.txtNofuKintoWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuKintoWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuKintoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNofuKintoWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuKintoWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuKintoWarigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuKintoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuKintoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKintoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuKintoWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuKintoWarigaku.Location = New System.Drawing.Point(682, 610)
        Me.txtNofuKintoWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuKintoWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuKintoWarigaku.Name = "txtNofuKintoWarigaku"
        Me.txtNofuKintoWarigaku.ReadOnly = True
        Me.txtNofuKintoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuKintoWarigaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuKintoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKintoWarigaku.TabIndex = 35
        Me.txtNofuKintoWarigaku.TabStop = False
        Me.txtNofuKintoWarigaku.Value = Nothing
        '
        'txtNofuToukiKintoWarigaku2
        '
        Me.txtNofuToukiKintoWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuToukiKintoWarigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuToukiKintoWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNofuToukiKintoWarigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuToukiKintoWarigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuToukiKintoWarigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuToukiKintoWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuToukiKintoWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuToukiKintoWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuToukiKintoWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuToukiKintoWarigaku2.Location = New System.Drawing.Point(682, 585)
        Me.txtNofuToukiKintoWarigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuToukiKintoWarigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuToukiKintoWarigaku2.Name = "txtNofuToukiKintoWarigaku2"
        Me.txtNofuToukiKintoWarigaku2.ReadOnly = True
        Me.txtNofuToukiKintoWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuToukiKintoWarigaku2.Size = New System.Drawing.Size(137, 18)
        Me.txtNofuToukiKintoWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuToukiKintoWarigaku2.TabIndex = 34
        Me.txtNofuToukiKintoWarigaku2.TabStop = False
        Me.txtNofuToukiKintoWarigaku2.Value = Nothing
        '
        'ShoriLabelNo17
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.ShoriLabelNo17.Appearance = Appearance33
        Me.ShoriLabelNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ShoriLabelNo17.Location = New System.Drawing.Point(660, 608)
        Me.ShoriLabelNo17.Name = "ShoriLabelNo17"
        Me.ShoriLabelNo17.Size = New System.Drawing.Size(18, 26)
        Me.ShoriLabelNo17.TabIndex = 1825
        Me.ShoriLabelNo17.Text = "⑲"
        '
        'ShoriLabelNo16
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.ShoriLabelNo16.Appearance = Appearance34
        Me.ShoriLabelNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ShoriLabelNo16.Location = New System.Drawing.Point(660, 564)
        Me.ShoriLabelNo16.Name = "ShoriLabelNo16"
        Me.ShoriLabelNo16.Size = New System.Drawing.Size(18, 40)
        Me.ShoriLabelNo16.TabIndex = 1824
        Me.ShoriLabelNo16.Text = "⑱"
        '
        'txtSanteiKikanGetsusu3
        '
        Me.txtSanteiKikanGetsusu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSanteiKikanGetsusu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSanteiKikanGetsusu3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSanteiKikanGetsusu3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSanteiKikanGetsusu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSanteiKikanGetsusu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiKikanGetsusu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSanteiKikanGetsusu3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSanteiKikanGetsusu3.Location = New System.Drawing.Point(682, 535)
        Me.txtSanteiKikanGetsusu3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSanteiKikanGetsusu3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSanteiKikanGetsusu3.Name = "txtSanteiKikanGetsusu3"
        Me.txtSanteiKikanGetsusu3.ReadOnly = True
        Me.txtSanteiKikanGetsusu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSanteiKikanGetsusu3.Size = New System.Drawing.Size(137, 21)
        Me.txtSanteiKikanGetsusu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiKikanGetsusu3.TabIndex = 32
        Me.txtSanteiKikanGetsusu3.Value = Nothing
        '
        'lblSanteiKikanGetsusu2
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblSanteiKikanGetsusu2.Appearance = Appearance35
        Me.lblSanteiKikanGetsusu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiKikanGetsusu2.Location = New System.Drawing.Point(607, 539)
        Me.lblSanteiKikanGetsusu2.Name = "lblSanteiKikanGetsusu2"
        Me.lblSanteiKikanGetsusu2.Size = New System.Drawing.Size(32, 15)
        Me.lblSanteiKikanGetsusu2.TabIndex = 1822
        Me.lblSanteiKikanGetsusu2.Text = "円×"
        '
        'lblSanteiKikanGetsusu4
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblSanteiKikanGetsusu4.Appearance = Appearance36
        Me.lblSanteiKikanGetsusu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.75!)
        Me.lblSanteiKikanGetsusu4.JustifyPaddingLeft = 1
        Me.lblSanteiKikanGetsusu4.JustifyPaddingRight = 1
        Me.lblSanteiKikanGetsusu4.Location = New System.Drawing.Point(637, 547)
        Me.lblSanteiKikanGetsusu4.Name = "lblSanteiKikanGetsusu4"
        Me.lblSanteiKikanGetsusu4.Size = New System.Drawing.Size(16, 14)
        Me.lblSanteiKikanGetsusu4.TabIndex = 1821
        Me.lblSanteiKikanGetsusu4.Text = "12"
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(631, 545)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(21, 1)
        Me.JalnorexLine72.TabIndex = 1819
        Me.JalnorexLine72.TabStop = False
        '
        'lblSanteiKikanGetsusu3
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblSanteiKikanGetsusu3.Appearance = Appearance37
        Me.lblSanteiKikanGetsusu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.75!)
        Me.lblSanteiKikanGetsusu3.JustifyPaddingLeft = 1
        Me.lblSanteiKikanGetsusu3.JustifyPaddingRight = 1
        Me.lblSanteiKikanGetsusu3.Location = New System.Drawing.Point(638, 532)
        Me.lblSanteiKikanGetsusu3.Name = "lblSanteiKikanGetsusu3"
        Me.lblSanteiKikanGetsusu3.Size = New System.Drawing.Size(16, 14)
        Me.lblSanteiKikanGetsusu3.TabIndex = 1820
        Me.lblSanteiKikanGetsusu3.Text = "⑯"
        '
        'ShoriLabelNo15
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.ShoriLabelNo15.Appearance = Appearance38
        Me.ShoriLabelNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ShoriLabelNo15.Location = New System.Drawing.Point(660, 530)
        Me.ShoriLabelNo15.Name = "ShoriLabelNo15"
        Me.ShoriLabelNo15.Size = New System.Drawing.Size(18, 31)
        Me.ShoriLabelNo15.TabIndex = 1818
        Me.ShoriLabelNo15.Text = "⑰"
        '
        'txtSanteiKikanGetsusu2
        '
        Me.txtSanteiKikanGetsusu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSanteiKikanGetsusu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSanteiKikanGetsusu2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSanteiKikanGetsusu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSanteiKikanGetsusu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiKikanGetsusu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSanteiKikanGetsusu2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSanteiKikanGetsusu2.Location = New System.Drawing.Point(505, 534)
        Me.txtSanteiKikanGetsusu2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSanteiKikanGetsusu2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSanteiKikanGetsusu2.Name = "txtSanteiKikanGetsusu2"
        Me.txtSanteiKikanGetsusu2.ReadOnly = True
        Me.txtSanteiKikanGetsusu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSanteiKikanGetsusu2.Size = New System.Drawing.Size(102, 21)
        Me.txtSanteiKikanGetsusu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiKikanGetsusu2.TabIndex = 31
        Me.txtSanteiKikanGetsusu2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSanteiKikanGetsusu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSanteiKikanGetsusu2.Value = Nothing
        '
        'lblmm2
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblmm2.Appearance = Appearance39
    End Sub
End Class
