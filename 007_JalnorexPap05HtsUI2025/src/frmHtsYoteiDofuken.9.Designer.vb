Imports GrapeCity.Win.Input
Partial Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.txtHojinNozeichiAddress2.Size = New System.Drawing.Size(325, 37)
        Me.txtHojinNozeichiAddress2.TabIndex = 3213
        Me.txtHojinNozeichiAddress2.TabStop = False
        Me.txtHojinNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinNozeichiAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'lblSashihikiHojinZeiGakuCalcSig1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSashihikiHojinZeiGakuCalcSig1.Appearance = Appearance1
        Me.lblSashihikiHojinZeiGakuCalcSig1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiHojinZeiGakuCalcSig1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiHojinZeiGakuCalcSig1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojinZeiGakuCalcSig1.Location = New System.Drawing.Point(649, 1105)
        Me.lblSashihikiHojinZeiGakuCalcSig1.Name = "lblSashihikiHojinZeiGakuCalcSig1"
        Me.lblSashihikiHojinZeiGakuCalcSig1.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiHojinZeiGakuCalcSig1.TabIndex = 2629
        Me.lblSashihikiHojinZeiGakuCalcSig1.Text = "－"
        '
        'lblSashihikiHojinZeiGakuCalc1
        '
        Me.lblSashihikiHojinZeiGakuCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojinZeiGakuCalc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiHojinZeiGakuCalc1.IsEllipse = True
        Me.lblSashihikiHojinZeiGakuCalc1.Location = New System.Drawing.Point(636, 1104)
        Me.lblSashihikiHojinZeiGakuCalc1.Name = "lblSashihikiHojinZeiGakuCalc1"
        Me.lblSashihikiHojinZeiGakuCalc1.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiHojinZeiGakuCalc1.TabIndex = 2628
        Me.lblSashihikiHojinZeiGakuCalc1.TabStop = False
        Me.lblSashihikiHojinZeiGakuCalc1.Text = "11"
        Me.lblSashihikiHojinZeiGakuCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Horizen
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(360, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(465, 2)
        Me.JalnorexLine2.TabIndex = 1619
        Me.JalnorexLine2.TabStop = False
        '
        'lbl14Calc13
        '
        Me.lbl14Calc13.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14Calc13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl14Calc13.IsEllipse = True
        Me.lbl14Calc13.Location = New System.Drawing.Point(634, 1041)
        Me.lbl14Calc13.Name = "lbl14Calc13"
        Me.lbl14Calc13.Size = New System.Drawing.Size(16, 16)
        Me.lbl14Calc13.TabIndex = 2576
        Me.lbl14Calc13.TabStop = False
        Me.lbl14Calc13.Text = "14"
        Me.lbl14Calc13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZeigakuKojoCyokaGaku
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoCyokaGaku.Appearance = Appearance2
        Me.lblZeigakuKojoCyokaGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigakuKojoCyokaGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigakuKojoCyokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoCyokaGaku.JustifyFull = True
        Me.lblZeigakuKojoCyokaGaku.Location = New System.Drawing.Point(514, 885)
        Me.lblZeigakuKojoCyokaGaku.Name = "lblZeigakuKojoCyokaGaku"
        Me.lblZeigakuKojoCyokaGaku.Size = New System.Drawing.Size(166, 24)
        Me.lblZeigakuKojoCyokaGaku.TabIndex = 2627
        Me.lblZeigakuKojoCyokaGaku.Text = "税額控除超過額相当額の加算額"
        '
        'lblNoZeigakuKojoCyokaGaku
        '
        Me.lblNoZeigakuKojoCyokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoZeigakuKojoCyokaGaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNoZeigakuKojoCyokaGaku.IsEllipse = True
        Me.lblNoZeigakuKojoCyokaGaku.Location = New System.Drawing.Point(684, 887)
        Me.lblNoZeigakuKojoCyokaGaku.Name = "lblNoZeigakuKojoCyokaGaku"
        Me.lblNoZeigakuKojoCyokaGaku.Size = New System.Drawing.Size(20, 20)
        Me.lblNoZeigakuKojoCyokaGaku.TabIndex = 2626
        Me.lblNoZeigakuKojoCyokaGaku.TabStop = False
        Me.lblNoZeigakuKojoCyokaGaku.Text = "11"
        Me.lblNoZeigakuKojoCyokaGaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Horizen
        Me.JalnorexLine61.Location = New System.Drawing.Point(508, 909)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine61.TabIndex = 2625
        Me.JalnorexLine61.TabStop = False
        '
        'pnlHeadNew
        '
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine115)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadZenKimatsuShihonGassan2)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadZenKimatsuShihonKingaku2)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadZenKimatsuShihonKingaku1)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadZenKimatsuShihonGassan)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine114)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine116)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine117)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine118)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadZenKimatsuShihonKingaku1)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadZenKimatsuShihonGassan1)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadZenKimatsuShihonKingaku2)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine100)
        Me.pnlHeadNew.Location = New System.Drawing.Point(500, 123)
        Me.pnlHeadNew.Name = "pnlHeadNew"
        Me.pnlHeadNew.Size = New System.Drawing.Size(324, 115)
        Me.pnlHeadNew.TabIndex = 18
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Framework.UI.JalnorexLine.LineTypes.Horizen
        Me.JalnorexLine115.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine115.TabIndex = 2623
        Me.JalnorexLine115.TabStop = False
        '
        'lblHeadZenKimatsuShihonGassan2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonGassan2.Appearance = Appearance3
        Me.lblHeadZenKimatsuShihonGassan2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenKimatsuShihonGassan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenKimatsuShihonGassan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonGassan2.JustifyFull = True
        Me.lblHeadZenKimatsuShihonGassan2.Location = New System.Drawing.Point(16, 88)
        Me.lblHeadZenKimatsuShihonGassan2.Name = "lblHeadZenKimatsuShihonGassan2"
        Me.lblHeadZenKimatsuShihonGassan2.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenKimatsuShihonGassan2.TabIndex = 1692
        Me.lblHeadZenKimatsuShihonGassan2.Text = "資本準備金の額の合算額"
        '
        'lblHeadZenKimatsuShihonKingaku2
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonKingaku2.Appearance = Appearance4
        Me.lblHeadZenKimatsuShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenKimatsuShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonKingaku2.JustifyFull = True
        Me.lblHeadZenKimatsuShihonKingaku2.Location = New System.Drawing.Point(16, 31)
        Me.lblHeadZenKimatsuShihonKingaku2.Name = "lblHeadZenKimatsuShihonKingaku2"
        Me.lblHeadZenKimatsuShihonKingaku2.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenKimatsuShihonKingaku2.TabIndex = 1690
        Me.lblHeadZenKimatsuShihonKingaku2.Text = "又は出資金の額"
        '
        'txtHeadZenKimatsuShihonKingaku1
        '
        Me.txtHeadZenKimatsuShihonKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenKimatsuShihonKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHeadZenKimatsuShihonKingaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenKimatsuShihonKingaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenKimatsuShihonKingaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadZenKimatsuShihonKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHeadZenKimatsuShihonKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenKimatsuShihonKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHeadZenKimatsuShihonKingaku1.Location = New System.Drawing.Point(184, 7)
        Me.txtHeadZenKimatsuShihonKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenKimatsuShihonKingaku1.Name = "txtHeadZenKimatsuShihonKingaku1"
        Me.txtHeadZenKimatsuShihonKingaku1.ReadOnly = True
        Me.txtHeadZenKimatsuShihonKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Exit, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ExitReverse, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadZenKimatsuShihonKingaku1.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadZenKimatsuShihonKingaku1.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku1.TabIndex = 18
        Me.txtHeadZenKimatsuShihonKingaku1.TabStop = False
        Me.txtHeadZenKimatsuShihonKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHeadZenKimatsuShihonKingaku1.Value = Nothing
        '
        'txtHeadZenKimatsuShihonGassan
        '
        Me.txtHeadZenKimatsuShihonGassan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuShihonGassan.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHeadZenKimatsuShihonGassan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenKimatsuShihonGassan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenKimatsuShihonGassan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadZenKimatsuShihonGassan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuShihonGassan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonGassan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenKimatsuShihonGassan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuShihonGassan.Location = New System.Drawing.Point(184, 77)
        Me.txtHeadZenKimatsuShihonGassan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenKimatsuShihonGassan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenKimatsuShihonGassan.Name = "txtHeadZenKimatsuShihonGassan"
        Me.txtHeadZenKimatsuShihonGassan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Exit, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ExitReverse, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadZenKimatsuShihonGassan.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadZenKimatsuShihonGassan.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonGassan.TabIndex = 20
        Me.txtHeadZenKimatsuShihonGassan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHeadZenKimatsuShihonGassan.Value = Nothing
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Framework.UI.JalnorexLine.LineTypes.Horizen
        Me.JalnorexLine114.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine114.TabIndex = 1687
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Framework.UI.JalnorexLine.LineTypes.Horizen
        Me.JalnorexLine116.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine116.TabIndex = 1685
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine117.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(1, 194)
        Me.JalnorexLine117.TabIndex = 1684
        Me.JalnorexLine117.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine118.Location = New System.Drawing.Point(180, -27)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine118.TabIndex = 1683
        Me.JalnorexLine118.TabStop = False
        '
        'lblHeadZenKimatsuShihonKingaku1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonKingaku1.Appearance = Appearance5
        Me.lblHeadZenKimatsuShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenKimatsuShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonKingaku1.JustifyFull = True
        Me.lblHeadZenKimatsuShihonKingaku1.Location = New System.Drawing.Point(16, 12)
        Me.lblHeadZenKimatsuShihonKingaku1.Name = "lblHeadZenKimatsuShihonKingaku1"
        Me.lblHeadZenKimatsuShihonKingaku1.Size = New System.Drawing.Size(152, 14)
        Me.lblHeadZenKimatsuShihonKingaku1.TabIndex = 1674
        Me.lblHeadZenKimatsuShihonKingaku1.Text = "前期末現在の資本金の額"
        '
        'lblHeadZenKimatsuShihonGassan1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonGassan1.Appearance = Appearance6
        Me.lblHeadZenKimatsuShihonGassan1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenKimatsuShihonGassan1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenKimatsuShihonGassan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonGassan1.JustifyFull = True
        Me.lblHeadZenKimatsuShihonGassan1.Location = New System.Drawing.Point(16, 70)
        Me.lblHeadZenKimatsuShihonGassan1.Name = "lblHeadZenKimatsuShihonGassan1"
        Me.lblHeadZenKimatsuShihonGassan1.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenKimatsuShihonGassan1.TabIndex = 1675
        Me.lblHeadZenKimatsuShihonGassan1.Text = "前期末現在の資本金の額及び"
        '
        'txtHeadZenKimatsuShihonKingaku2
        '
        Me.txtHeadZenKimatsuShihonKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHeadZenKimatsuShihonKingaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenKimatsuShihonKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuShihonKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenKimatsuShihonKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuShihonKingaku2.Location = New System.Drawing.Point(184, 35)
        Me.txtHeadZenKimatsuShihonKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenKimatsuShihonKingaku2.Name = "txtHeadZenKimatsuShihonKingaku2"
        Me.txtHeadZenKimatsuShihonKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Exit, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ExitReverse, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadZenKimatsuShihonKingaku2.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadZenKimatsuShihonKingaku2.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku2.TabIndex = 19
        Me.txtHeadZenKimatsuShihonKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHeadZenKimatsuShihonKingaku2.Value = Nothing
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Framework.UI.JalnorexLine.LineTypes.Horizen
        Me.JalnorexLine100.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine100.TabIndex = 2622
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 281)
        Me.JalnorexLine92.TabIndex = 1426
        Me.JalnorexLine92.TabStop = False
        '
        'lblKingaku24_2
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku24_2.Appearance = Appearance7
        Me.lblKingaku24_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku24_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku24_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku24_2.JustifyFull = True
        Me.lblKingaku24_2.Location = New System.Drawing.Point(8, 622)
        Me.lblKingaku24_2.Name = "lblKingaku24_2"
        Me.lblKingaku24_2.Size = New System.Drawing.Size(120, 14)
        Me.lblKingaku24_2.TabIndex = 2624
        Me.lblKingaku24_2.Text = "特別法人事業税額"
        '
        'lblKingaku23_2
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKingaku23_2.Appearance = Appearance8
        Me.lblKingaku23_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku23_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku23_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23_2.JustifyFull = True
        Me.lblKingaku23_2.Location = New System.Drawing.Point(8, 594)
        Me.lblKingaku23_2.Name = "lblKingaku23_2"
        Me.lblKingaku23_2.Size = New System.Drawing.Size(254, 14)
        Me.lblKingaku23_2.TabIndex = 2623
        Me.lblKingaku23_2.Text = "当期分の事業税額及び特別法人事業税額"
        '
        'lblChihohouzinTokubetsuzeiTitle
        '
        Me.lblChihohouzinTokubetsuzeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihohouzinTokubetsuzeiTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihohouzinTokubetsuzeiTitle.IsVertical = True
        Me.lblChihohouzinTokubetsuzeiTitle.Location = New System.Drawing.Point(3, 497)
        Me.lblChihohouzinTokubetsuzeiTitle.Name = "lblChihohouzinTokubetsuzeiTitle"
        Me.lblChihohouzinTokubetsuzeiTitle.Size = New System.Drawing.Size(30, 54)
        Me.lblChihohouzinTokubetsuzeiTitle.TabIndex = 2622
        Me.lblChihohouzinTokubetsuzeiTitle.TabStop = False
        Me.lblChihohouzinTokubetsuzeiTitle.Text = "特別法人事業税"
        Me.lblChihohouzinTokubetsuzeiTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku24_1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKingaku24_1.Appearance = Appearance9
        Me.lblKingaku24_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku24_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku24_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku24_1.JustifyFull = True
        Me.lblKingaku24_1.Location = New System.Drawing.Point(8, 610)
        Me.lblKingaku24_1.Name = "lblKingaku24_1"
        Me.lblKingaku24_1.Size = New System.Drawing.Size(270, 14)
        Me.lblKingaku24_1.TabIndex = 2621
        Me.lblKingaku24_1.Text = "この申告により納付すべき事業税額及び"
        '
        'lblChihohouzinTokubetsuzei
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblChihohouzinTokubetsuzei.Appearance = Appearance10
        Me.lblChihohouzinTokubetsuzei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChihohouzinTokubetsuzei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChihohouzinTokubetsuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihohouzinTokubetsuzei.JustifyFull = True
        Me.lblChihohouzinTokubetsuzei.Location = New System.Drawing.Point(38, 528)
        Me.lblChihohouzinTokubetsuzei.Name = "lblChihohouzinTokubetsuzei"
        Me.lblChihohouzinTokubetsuzei.Size = New System.Drawing.Size(95, 21)
        Me.lblChihohouzinTokubetsuzei.TabIndex = 2620
        Me.lblChihohouzinTokubetsuzei.Text = "特別法人事業税額"
        '
        'txtZennenMeisaiNoufuHojinzeiKbn
        '
        Me.txtZennenMeisaiNoufuHojinzeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZennenMeisaiNoufuHojinzeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiNoufuHojinzeiKbn.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtZennenMeisaiNoufuHojinzeiKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiNoufuHojinzeiKbn.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiNoufuHojinzeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Location = New System.Drawing.Point(712, 1034)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiNoufuHojinzeiKbn.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Name = "txtZennenMeisaiNoufuHojinzeiKbn"
        Me.txtZennenMeisaiNoufuHojinzeiKbn.ReadOnly = True
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Exit, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ExitReverse, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.TabIndex = 89
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Value = Nothing
        '
        'lbl14Calc14
        '
        Me.lbl14Calc14.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14Calc14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl14Calc14.IsEllipse = True
        Me.lbl14Calc14.Location = New System.Drawing.Point(658, 1041)
        Me.lbl14Calc14.Name = "lbl14Calc14"
        Me.lbl14Calc14.Size = New System.Drawing.Size(16, 16)
        Me.lbl14Calc14.TabIndex = 2615
        Me.lbl14Calc14.TabStop = False
        Me.lbl14Calc14.Text = "15"
        Me.lbl14Calc14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14CalcSig05
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lbl14CalcSig05.Appearance = Appearance11
        Me.lbl14CalcSig05.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl14CalcSig05.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl14CalcSig05.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14CalcSig05.Location = New System.Drawing.Point(648, 1040)
        Me.lbl14CalcSig05.Name = "lbl14CalcSig05"
        Me.lbl14CalcSig05.Size = New System.Drawing.Size(12, 16)
        Me.lbl14CalcSig05.TabIndex = 2614
        Me.lbl14CalcSig05.Text = "-"
        '
        'lblKingaku49CalcSig00
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKingaku49CalcSig00.Appearance = Appearance12
        Me.lblKingaku49CalcSig00.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku49CalcSig00.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku49CalcSig00.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku49CalcSig00.Location = New System.Drawing.Point(252, 1039)
        Me.lblKingaku49CalcSig00.Name = "lblKingaku49CalcSig00"
        Me.lblKingaku49CalcSig00.Size = New System.Drawing.Size(12, 16)
        Me.lblKingaku49CalcSig00.TabIndex = 2613
        Me.lblKingaku49CalcSig00.Text = "－"
        '
        'lbl40Calc36
        '
        Me.lbl40Calc36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl40Calc36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl40Calc36.IsEllipse = True
        Me.lbl40Calc36.Location = New System.Drawing.Point(232, 1036)
        Me.lbl40Calc36.Name = "lbl40Calc36"
        Me.lbl40Calc36.Size = New System.Drawing.Size(20, 20)
        Me.lbl40Calc36.TabIndex = 2612
        Me.lbl40Calc36.TabStop = False
        Me.lbl40Calc36.Text = "37"
        Me.lbl40Calc36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtZennenMeisaiTodofukenKifuKojoGaku
        '
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Location = New System.Drawing.Point(712, 862)
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Name = "txtZennenMeisaiTodofukenKifuKojoGaku"
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Exit, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ExitReverse, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hover, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.TabIndex = 84
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Value = Nothing
        '
        'lblNoZennenMeisaiTodofukenKifuKojoGaku
        '
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.IsEllipse = True
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.Location = New System.Drawing.Point(684, 862)
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.Name = "lblNoZennenMeisaiTodofukenKifuKojoGaku"
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.Size = New System.Drawing.Size(20, 20)
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.TabIndex = 2610
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.TabStop = False
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.Text = "10"
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiTodofukenKifuKojoGaku
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Appearance = Appearance13
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.JustifyFull = True
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Location = New System.Drawing.Point(514, 860)

    End Sub

End Class
