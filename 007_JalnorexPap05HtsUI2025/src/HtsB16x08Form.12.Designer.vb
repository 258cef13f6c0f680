Partial Class frmHtsB16x08
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim LabelAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTogetsuTukisu2
        '
        Me.txtTogetsuTukisu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTogetsuTukisu2.Size = New System.Drawing.Size(32, 22)
        Me.txtTogetsuTukisu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTogetsuTukisu2.TabIndex = 17
        Me.txtTogetsuTukisu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTogetsuTukisu2.Value = Nothing
        '
        'lblTsuki3_3
        '
        LabelAppearance5.TextHAlignAsString = "Center"
        LabelAppearance5.TextVAlignAsString = "Middle"
        Me.lblTsuki3_3.Appearance = LabelAppearance5
        Me.lblTsuki3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki3_3.Location = New System.Drawing.Point(470, 159)
        Me.lblTsuki3_3.Name = "lblTsuki3_3"
        Me.lblTsuki3_3.Size = New System.Drawing.Size(18, 16)
        Me.lblTsuki3_3.TabIndex = 1489
        Me.lblTsuki3_3.Text = "月"
        '
        'txtTogetsuTukisu3
        '
        Me.txtTogetsuTukisu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTogetsuTukisu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu3.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtTogetsuTukisu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTogetsuTukisu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogetsuTukisu3.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu3.Location = New System.Drawing.Point(422, 178)
        Me.txtTogetsuTukisu3.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTogetsuTukisu3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu3.Name = "txtTogetsuTukisu3"
        Me.txtTogetsuTukisu3.ReadOnly = True
        Me.txtTogetsuTukisu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTogetsuTukisu3.Size = New System.Drawing.Size(32, 22)
        Me.txtTogetsuTukisu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTogetsuTukisu3.TabIndex = 30
        Me.txtTogetsuTukisu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTogetsuTukisu3.Value = Nothing
        '
        'lblTsuki3_1
        '
        LabelAppearance2.TextHAlignAsString = "Center"
        LabelAppearance2.TextVAlignAsString = "Middle"
        Me.lblTsuki3_1.Appearance = LabelAppearance2
        Me.lblTsuki3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki3_1.Location = New System.Drawing.Point(252, 159)
        Me.lblTsuki3_1.Name = "lblTsuki3_1"
        Me.lblTsuki3_1.Size = New System.Drawing.Size(18, 16)
        Me.lblTsuki3_1.TabIndex = 1487
        Me.lblTsuki3_1.Text = "月"
        '
        'txtTokibunSonkinSannyuGendo1
        '
        Me.txtTokibunSonkinSannyuGendo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokibunSonkinSannyuGendo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokibunSonkinSannyuGendo1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtTokibunSonkinSannyuGendo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokibunSonkinSannyuGendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokibunSonkinSannyuGendo1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo1.Location = New System.Drawing.Point(164, 250)
        Me.txtTokibunSonkinSannyuGendo1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokibunSonkinSannyuGendo1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunSonkinSannyuGendo1.Name = "txtTokibunSonkinSannyuGendo1"
        Me.txtTokibunSonkinSannyuGendo1.ReadOnly = True
        Me.txtTokibunSonkinSannyuGendo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunSonkinSannyuGendo1.Size = New System.Drawing.Size(104, 22)
        Me.txtTokibunSonkinSannyuGendo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokibunSonkinSannyuGendo1.TabIndex = 5
        Me.txtTokibunSonkinSannyuGendo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokibunSonkinSannyuGendo1.Value = Nothing
        '
        'txtTogetsuTukisu1
        '
        Me.txtTogetsuTukisu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTogetsuTukisu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtTogetsuTukisu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTogetsuTukisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogetsuTukisu1.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu1.Location = New System.Drawing.Point(200, 178)
        Me.txtTogetsuTukisu1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTogetsuTukisu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu1.Name = "txtTogetsuTukisu1"
        Me.txtTogetsuTukisu1.ReadOnly = True
        Me.txtTogetsuTukisu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTogetsuTukisu1.Size = New System.Drawing.Size(32, 22)
        Me.txtTogetsuTukisu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTogetsuTukisu1.TabIndex = 4
        Me.txtTogetsuTukisu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTogetsuTukisu1.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(24, 584)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(802, 1)
        Me.JalnorexLine15.TabIndex = 1439
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(24, 440)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(802, 1)
        Me.JalnorexLine13.TabIndex = 1437
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 368)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine11.TabIndex = 1436
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(493, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 728)
        Me.JalnorexLine10.TabIndex = 1435
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(604, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 728)
        Me.JalnorexLine7.TabIndex = 1434
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(715, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 728)
        Me.JalnorexLine6.TabIndex = 1433
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(382, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 728)
        Me.JalnorexLine4.TabIndex = 1432
        Me.JalnorexLine4.TabStop = False
        '
        'lblJigyoRenketsuNendo2
        '
        LabelAppearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoRenketsuNendo2.Appearance = LabelAppearance4
        Me.lblJigyoRenketsuNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoRenketsuNendo2.JustifyFull = True
        Me.lblJigyoRenketsuNendo2.Location = New System.Drawing.Point(8, 48)
        Me.lblJigyoRenketsuNendo2.Name = "lblJigyoRenketsuNendo2"
        Me.lblJigyoRenketsuNendo2.Size = New System.Drawing.Size(128, 16)
        Me.lblJigyoRenketsuNendo2.TabIndex = 1431
        Me.lblJigyoRenketsuNendo2.Text = "事業年度"
        '
        'lblTokiBun
        '
        LabelAppearance6.TextHAlignAsString = "Center"
        LabelAppearance6.TextVAlignAsString = "Middle"
        Me.lblTokiBun.Appearance = LabelAppearance6
        Me.lblTokiBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiBun.JustifyFull = True
        Me.lblTokiBun.Location = New System.Drawing.Point(743, 34)
        Me.lblTokiBun.Name = "lblTokiBun"
        Me.lblTokiBun.Size = New System.Drawing.Size(56, 16)
        Me.lblTokiBun.TabIndex = 1430
        Me.lblTokiBun.Text = "(当期分)"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(826, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 729)
        Me.JalnorexLine3.TabIndex = 1429
        Me.JalnorexLine3.TabStop = False
        '
        'txtShutokuKagakuGokei6
        '
        Me.txtShutokuKagakuGokei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuKagakuGokei6.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtShutokuKagakuGokei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKagakuGokei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei6.Location = New System.Drawing.Point(719, 106)
        Me.txtShutokuKagakuGokei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuKagakuGokei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuKagakuGokei6.Name = "txtShutokuKagakuGokei6"
        Me.txtShutokuKagakuGokei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShutokuKagakuGokei6.Size = New System.Drawing.Size(104, 21)
        Me.txtShutokuKagakuGokei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei6.TabIndex = 66
        Me.txtShutokuKagakuGokei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShutokuKagakuGokei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShutokuKagakuGokei6.Value = Nothing
        '
        'txtShutokuKagakuGokei5
        '
        Me.txtShutokuKagakuGokei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuKagakuGokei5.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtShutokuKagakuGokei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKagakuGokei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei5.Location = New System.Drawing.Point(608, 106)
        Me.txtShutokuKagakuGokei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuKagakuGokei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuKagakuGokei5.Name = "txtShutokuKagakuGokei5"
        Me.txtShutokuKagakuGokei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShutokuKagakuGokei5.Size = New System.Drawing.Size(104, 21)
        Me.txtShutokuKagakuGokei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei5.TabIndex = 55
        Me.txtShutokuKagakuGokei5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShutokuKagakuGokei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShutokuKagakuGokei5.Value = Nothing
        '
        'txtShutokuKagakuGokei4
        '
        Me.txtShutokuKagakuGokei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuKagakuGokei4.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtShutokuKagakuGokei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKagakuGokei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei4.Location = New System.Drawing.Point(497, 106)
        Me.txtShutokuKagakuGokei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuKagakuGokei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuKagakuGokei4.Name = "txtShutokuKagakuGokei4"
        Me.txtShutokuKagakuGokei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShutokuKagakuGokei4.Size = New System.Drawing.Size(104, 21)
        Me.txtShutokuKagakuGokei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei4.TabIndex = 42
        Me.txtShutokuKagakuGokei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShutokuKagakuGokei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShutokuKagakuGokei4.Value = Nothing
        '
        'txtShutokuKagakuGokei3
        '
        Me.txtShutokuKagakuGokei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuKagakuGokei3.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtShutokuKagakuGokei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKagakuGokei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei3.Location = New System.Drawing.Point(386, 106)
        Me.txtShutokuKagakuGokei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuKagakuGokei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuKagakuGokei3.Name = "txtShutokuKagakuGokei3"
        Me.txtShutokuKagakuGokei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShutokuKagakuGokei3.Size = New System.Drawing.Size(104, 21)
        Me.txtShutokuKagakuGokei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei3.TabIndex = 29
        Me.txtShutokuKagakuGokei3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShutokuKagakuGokei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShutokuKagakuGokei3.Value = Nothing
        '
        'txtShutokuKagakuGokei2
        '
        Me.txtShutokuKagakuGokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuKagakuGokei2.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtShutokuKagakuGokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKagakuGokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei2.Location = New System.Drawing.Point(275, 106)
        Me.txtShutokuKagakuGokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuKagakuGokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuKagakuGokei2.Name = "txtShutokuKagakuGokei2"
        Me.txtShutokuKagakuGokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShutokuKagakuGokei2.Size = New System.Drawing.Size(104, 21)
        Me.txtShutokuKagakuGokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei2.TabIndex = 16
        Me.txtShutokuKagakuGokei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShutokuKagakuGokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShutokuKagakuGokei2.Value = Nothing
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine1.TabIndex = 1177
        Me.JalnorexLine1.TabStop = False
        '
        'lblJigyoRenketsuNendo1
        '
        LabelAppearance11.TextVAlignAsString = "Middle"
        Me.lblJigyoRenketsuNendo1.Appearance = LabelAppearance11
        Me.lblJigyoRenketsuNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoRenketsuNendo1.JustifyFull = True
        Me.lblJigyoRenketsuNendo1.Location = New System.Drawing.Point(8, 24)
        Me.lblJigyoRenketsuNendo1.Name = "lblJigyoRenketsuNendo1"
        Me.lblJigyoRenketsuNendo1.Size = New System.Drawing.Size(128, 16)
        Me.lblJigyoRenketsuNendo1.TabIndex = 438
        Me.lblJigyoRenketsuNendo1.Text = "事業の用に供した"
        '
        'txtShutokuKagakuGokei1
        '
        Me.txtShutokuKagakuGokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuKagakuGokei1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtShutokuKagakuGokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKagakuGokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuKagakuGokei1.Location = New System.Drawing.Point(164, 106)
        Me.txtShutokuKagakuGokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuKagakuGokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuKagakuGokei1.Name = "txtShutokuKagakuGokei1"
        Me.txtShutokuKagakuGokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShutokuKagakuGokei1.Size = New System.Drawing.Size(104, 21)
        Me.txtShutokuKagakuGokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKagakuGokei1.TabIndex = 3
        Me.txtShutokuKagakuGokei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShutokuKagakuGokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShutokuKagakuGokei1.Value = Nothing
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 224)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine12.TabIndex = 432
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 296)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine22.TabIndex = 113
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(271, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 728)
        Me.JalnorexLine19.TabIndex = 110
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 152)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine8.TabIndex = 80
        Me.JalnorexLine8.TabStop = False
        '
        'lblEn2_1
        '
        LabelAppearance9.TextHAlignAsString = "Center"
        LabelAppearance9.TextVAlignAsString = "Middle"
        Me.lblEn2_1.Appearance = LabelAppearance9
        Me.lblEn2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2_1.Location = New System.Drawing.Point(252, 87)
        Me.lblEn2_1.Name = "lblEn2_1"
        Me.lblEn2_1.Size = New System.Drawing.Size(18, 16)
        Me.lblEn2_1.TabIndex = 71
        Me.lblEn2_1.Text = "円"
        '
        'lblNo1
        '
        LabelAppearance16.TextHAlignAsString = "Center"
        LabelAppearance16.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = LabelAppearance16
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(144, 24)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(18, 34)
        Me.lblNo1.TabIndex = 66
        Me.lblNo1.Text = "1"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(1, 80)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine20.TabIndex = 63
        Me.JalnorexLine20.TabStop = False
        '
        'lblPlate01
        '
        Me.lblPlate01.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate01.Location = New System.Drawing.Point(0, 728)
        Me.lblPlate01.Name = "lblPlate01"
        Me.lblPlate01.Size = New System.Drawing.Size(826, 88)
        Me.lblPlate01.TabIndex = 1595
        '
        'lblNo2
        '
        LabelAppearance14.TextHAlignAsString = "Center"
        LabelAppearance14.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = LabelAppearance14
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(144, 81)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(18, 71)
        Me.lblNo2.TabIndex = 82
        Me.lblNo2.Text = "2"
        '
        'lblNo10
        '
        LabelAppearance1.TextHAlignAsString = "Center"
        LabelAppearance1.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = LabelAppearance1
    End Sub

End Class
