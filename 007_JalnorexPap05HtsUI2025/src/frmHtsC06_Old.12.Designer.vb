Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    '参照: Windows フォーム デザイナを使用するために必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'メモ: 以下の手順は、Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使用して変更しないでください。
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblSashihikiTokubetsuZeiGaku3.Location = New System.Drawing.Point(304, 1220)
        Me.lblSashihikiTokubetsuZeiGaku3.Name = "lblSashihikiTokubetsuZeiGaku3"
        Me.lblSashihikiTokubetsuZeiGaku3.Size = New System.Drawing.Size(5, 12)
        Me.lblSashihikiTokubetsuZeiGaku3.TabIndex = 2557
        Me.lblSashihikiTokubetsuZeiGaku3.Text = "－"
        '
        'lblSashihikiTokubetsuZeiGaku4
        '
        Me.lblSashihikiTokubetsuZeiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiTokubetsuZeiGaku4.IsEllipse = True
        Me.lblSashihikiTokubetsuZeiGaku4.Location = New System.Drawing.Point(311, 1220)
        Me.lblSashihikiTokubetsuZeiGaku4.Name = "lblSashihikiTokubetsuZeiGaku4"
        Me.lblSashihikiTokubetsuZeiGaku4.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiTokubetsuZeiGaku4.TabIndex = 2556
        Me.lblSashihikiTokubetsuZeiGaku4.TabStop = False
        Me.lblSashihikiTokubetsuZeiGaku4.Text = "56"
        Me.lblSashihikiTokubetsuZeiGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiTokubetsuZeiGaku2
        '
        Me.lblSashihikiTokubetsuZeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiTokubetsuZeiGaku2.IsEllipse = True
        Me.lblSashihikiTokubetsuZeiGaku2.Location = New System.Drawing.Point(292, 1220)
        Me.lblSashihikiTokubetsuZeiGaku2.Name = "lblSashihikiTokubetsuZeiGaku2"
        Me.lblSashihikiTokubetsuZeiGaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiTokubetsuZeiGaku2.TabIndex = 2542
        Me.lblSashihikiTokubetsuZeiGaku2.TabStop = False
        Me.lblSashihikiTokubetsuZeiGaku2.Text = "55"
        Me.lblSashihikiTokubetsuZeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiTokubetsuZeiGaku1
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblSashihikiTokubetsuZeiGaku1.Appearance = Appearance43
        Me.lblSashihikiTokubetsuZeiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTokubetsuZeiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiTokubetsuZeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokubetsuZeiGaku1.Location = New System.Drawing.Point(258, 1203)
        Me.lblSashihikiTokubetsuZeiGaku1.Name = "lblSashihikiTokubetsuZeiGaku1"
        Me.lblSashihikiTokubetsuZeiGaku1.Size = New System.Drawing.Size(102, 22)
        Me.lblSashihikiTokubetsuZeiGaku1.TabIndex = 1844
        Me.lblSashihikiTokubetsuZeiGaku1.Text = "差引特別法人事業税額"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashedVertical
        Me.JalnorexLine90.Location = New System.Drawing.Point(251, 1201)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1, 135)
        Me.JalnorexLine90.TabIndex = 2434
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidBold
        Me.JalnorexLine132.Location = New System.Drawing.Point(251, 1304)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(252, 31)
        Me.JalnorexLine132.TabIndex = 2577
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine131.Location = New System.Drawing.Point(0, 1303)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine131.TabIndex = 2576
        Me.JalnorexLine131.TabStop = False
        '
        'lblSashihikiJigyoZeiGaku6
        '
        Me.lblSashihikiJigyoZeiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZeiGaku6.IsEllipse = True
        Me.lblSashihikiJigyoZeiGaku6.Location = New System.Drawing.Point(75, 867)
        Me.lblSashihikiJigyoZeiGaku6.Name = "lblSashihikiJigyoZeiGaku6"
        Me.lblSashihikiJigyoZeiGaku6.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiJigyoZeiGaku6.TabIndex = 2575
        Me.lblSashihikiJigyoZeiGaku6.TabStop = False
        Me.lblSashihikiJigyoZeiGaku6.Text = "42"
        Me.lblSashihikiJigyoZeiGaku6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiJigyoZeiGaku5
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblSashihikiJigyoZeiGaku5.Appearance = Appearance48
        Me.lblSashihikiJigyoZeiGaku5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiJigyoZeiGaku5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiJigyoZeiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku5.Location = New System.Drawing.Point(63, 869)
        Me.lblSashihikiJigyoZeiGaku5.Name = "lblSashihikiJigyoZeiGaku5"
        Me.lblSashihikiJigyoZeiGaku5.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihikiJigyoZeiGaku5.TabIndex = 2574
        Me.lblSashihikiJigyoZeiGaku5.Text = "－"
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine117.Location = New System.Drawing.Point(1, 849)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine117.TabIndex = 2573
        Me.JalnorexLine117.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine128.Location = New System.Drawing.Point(508, 1568)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine128.TabIndex = 2570
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashedVertical
        Me.JalnorexLine116.Location = New System.Drawing.Point(766, 1436)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(1, 34)
        Me.JalnorexLine116.TabIndex = 2568
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine77.Location = New System.Drawing.Point(508, 1469)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine77.TabIndex = 2567
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine76.Location = New System.Drawing.Point(507, 1435)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(319, 1)
        Me.JalnorexLine76.TabIndex = 2566
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(508, 1402)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine19.TabIndex = 2565
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(504, 1368)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(322, 1)
        Me.JalnorexLine10.TabIndex = 2564
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine154
        '
        Me.JalnorexLine154.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidFillDarkHatch
        Me.JalnorexLine154.Location = New System.Drawing.Point(508, 1269)
        Me.JalnorexLine154.Name = "JalnorexLine154"
        Me.JalnorexLine154.Size = New System.Drawing.Size(317, 3)
        Me.JalnorexLine154.TabIndex = 2066
        Me.JalnorexLine154.TabStop = False
        '
        'lblTokuteiKifuKojoGaku
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblTokuteiKifuKojoGaku.Appearance = Appearance21
        Me.lblTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokuteiKifuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKifuKojoGaku.Location = New System.Drawing.Point(512, 629)
        Me.lblTokuteiKifuKojoGaku.Name = "lblTokuteiKifuKojoGaku"
        Me.lblTokuteiKifuKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblTokuteiKifuKojoGaku.TabIndex = 2560
        Me.lblTokuteiKifuKojoGaku.Text = "道府県民税の特定寄附金税額控除額"
        '
        'txtTokuteiKifuKojoGaku
        '
        Me.txtTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKifuKojoGaku.Location = New System.Drawing.Point(712, 632)
        Me.txtTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKifuKojoGaku.Name = "txtTokuteiKifuKojoGaku"
        Me.txtTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifuKojoGaku.TabIndex = 21
        Me.txtTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKifuKojoGaku.Value = Nothing
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashedVertical
        Me.JalnorexLine112.Location = New System.Drawing.Point(108, 817)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(1, 68)
        Me.JalnorexLine112.TabIndex = 2558
        Me.JalnorexLine112.TabStop = False
        '
        'lblKingaku49CalcSig05
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKingaku49CalcSig05.Appearance = Appearance54
        Me.lblKingaku49CalcSig05.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku49CalcSig05.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku49CalcSig05.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku49CalcSig05.JustifyFull = True
        Me.lblKingaku49CalcSig05.Location = New System.Drawing.Point(337, 964)
        Me.lblKingaku49CalcSig05.Name = "lblKingaku49CalcSig05"
        Me.lblKingaku49CalcSig05.Size = New System.Drawing.Size(5, 12)
        Me.lblKingaku49CalcSig05.TabIndex = 2557
        Me.lblKingaku49CalcSig05.Text = "－"
        '
        'lblKingaku49Calc50
        '
        Me.lblKingaku49Calc50.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku49Calc50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku49Calc50.IsEllipse = True
        Me.lblKingaku49Calc50.Location = New System.Drawing.Point(344, 964)
        Me.lblKingaku49Calc50.Name = "lblKingaku49Calc50"
        Me.lblKingaku49Calc50.Size = New System.Drawing.Size(12, 12)
        Me.lblKingaku49Calc50.TabIndex = 2556
        Me.lblKingaku49Calc50.TabStop = False
        Me.lblKingaku49Calc50.Text = "45"
        Me.lblKingaku49Calc50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtJigyoTokuteiKifuKojoGaku
        '
        Me.txtJigyoTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtJigyoTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyoTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(140, 823)
        Me.txtJigyoTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTokuteiKifuKojoGaku.Name = "txtJigyoTokuteiKifuKojoGaku"
        Me.txtJigyoTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTokuteiKifuKojoGaku.TabIndex = 44
        Me.txtJigyoTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoTokuteiKifuKojoGaku.Value = Nothing
        '
        'lblSashihikiJigyoZeiGakuNo
        '
        Me.lblSashihikiJigyoZeiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiJigyoZeiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZeiGakuNo.IsEllipse = True
        Me.lblSashihikiJigyoZeiGakuNo.Location = New System.Drawing.Point(112, 858)
        Me.lblSashihikiJigyoZeiGakuNo.Name = "lblSashihikiJigyoZeiGakuNo"
        Me.lblSashihikiJigyoZeiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblSashihikiJigyoZeiGakuNo.TabIndex = 2553
        Me.lblSashihikiJigyoZeiGakuNo.TabStop = False
        Me.lblSashihikiJigyoZeiGakuNo.Text = "43"
        Me.lblSashihikiJigyoZeiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoTokuteiKifuKojoGakuNo
        '
        Me.lblJigyoTokuteiKifuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTokuteiKifuKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoTokuteiKifuKojoGakuNo.IsEllipse = True
        Me.lblJigyoTokuteiKifuKojoGakuNo.Location = New System.Drawing.Point(112, 823)
        Me.lblJigyoTokuteiKifuKojoGakuNo.Name = "lblJigyoTokuteiKifuKojoGakuNo"
        Me.lblJigyoTokuteiKifuKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblJigyoTokuteiKifuKojoGakuNo.TabIndex = 2553
        Me.lblJigyoTokuteiKifuKojoGakuNo.TabStop = False
        Me.lblJigyoTokuteiKifuKojoGakuNo.Text = "41"
        Me.lblJigyoTokuteiKifuKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoTokuteiKifuKojoGaku
        '
        Appearance50.TextVAlignAsString = "Top"
        Me.lblJigyoTokuteiKifuKojoGaku.Appearance = Appearance50
        Me.lblJigyoTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(3, 823)
        Me.lblJigyoTokuteiKifuKojoGaku.Name = "lblJigyoTokuteiKifuKojoGaku"
        Me.lblJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(103, 22)
        Me.lblJigyoTokuteiKifuKojoGaku.TabIndex = 2554
        Me.lblJigyoTokuteiKifuKojoGaku.Text = "事業税の特定寄附金税額控除額"
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(504, 1676)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtJimushoName.Size = New System.Drawing.Size(316, 20)
        Me.txtJimushoName.TabIndex = 80
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHojinNumber
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = Appearance61
        Me.lblHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinNumber.Enabled = False
        Me.lblHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNumber.Location = New System.Drawing.Point(301, 80)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(112, 12)
        Me.lblHojinNumber.TabIndex = 2550
        Me.lblHojinNumber.Text = "法人番号"
        '
        'txtHojinNumber
        '
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.EqualizeLength = 8
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNumber.Location = New System.Drawing.Point(301, 100)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtHojinNumber.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinNumber.TabIndex = 2549
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKimatsuShihonto
        '
        Me.txtKimatsuShihonto.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKimatsuShihonto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonto.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtKimatsuShihonto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuShihonto.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuShihonto.Location = New System.Drawing.Point(698, 296)
        Me.txtKimatsuShihonto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonto.Name = "txtKimatsuShihonto"
        Me.txtKimatsuShihonto.ReadOnly = True
        Me.txtKimatsuShihonto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKimatsuShihonto.Size = New System.Drawing.Size(112, 20)
        Me.txtKimatsuShihonto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonto.TabIndex = 19
        Me.txtKimatsuShihonto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuShihonto.Value = Nothing
        '
        'lblHeadKeiriKana
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblHeadKeiriKana.Appearance = Appearance58
        Me.lblHeadKeiriKana.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKeiriKana.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKeiriKana.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKeiriKana.Location = New System.Drawing.Point(253, 278)
        Me.lblHeadKeiriKana.Name = "lblHeadKeiriKana"
        Me.lblHeadKeiriKana.Size = New System.Drawing.Size(44, 15)
        Me.lblHeadKeiriKana.TabIndex = 2546
        Me.lblHeadKeiriKana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(448, 46)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine3.TabIndex = 1623
        Me.JalnorexLine3.TabStop = False
        '
        'txtHeadSeiri
        '
        Me.txtHeadSeiri.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadSeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadSeiri.Format = "H"
        Me.txtHeadSeiri.HighlightText = True
        Me.txtHeadSeiri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadSeiri.Location = New System.Drawing.Point(529, 50)
        Me.txtHeadSeiri.MaxLength = 11
        Me.txtHeadSeiri.Name = "txtHeadSeiri"
        Me.txtHeadSeiri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtHeadSeiri.Size = New System.Drawing.Size(76, 20)
        Me.txtHeadSeiri.TabIndex = 5
        Me.txtHeadSeiri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHeadSeiri
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblHeadSeiri.Appearance = Appearance57
        Me.lblHeadSeiri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadSeiri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadSeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadSeiri.Location = New System.Drawing.Point(532, 32)
        Me.lblHeadSeiri.Name = "lblHeadSeiri"
        Me.lblHeadSeiri.Size = New System.Drawing.Size(70, 12)
        Me.lblHeadSeiri.TabIndex = 1625
        Me.lblHeadSeiri.Text = "整理番号"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidFillDarkHatch
        Me.JalnorexLine14.Location = New System.Drawing.Point(527, 27)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(80, 48)
        Me.JalnorexLine14.TabIndex = 2545
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine126.Location = New System.Drawing.Point(508, 1303)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine126.TabIndex = 2543
        Me.JalnorexLine126.TabStop = False
        '
        'lblKingaku49Calc49
        '
        Me.lblKingaku49Calc49.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku49Calc49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku49Calc49.IsEllipse = True
        Me.lblKingaku49Calc49.Location = New System.Drawing.Point(325, 964)
        Me.lblKingaku49Calc49.Name = "lblKingaku49Calc49"
        Me.lblKingaku49Calc49.Size = New System.Drawing.Size(12, 12)
        Me.lblKingaku49Calc49.TabIndex = 2542
        Me.lblKingaku49Calc49.TabStop = False
        Me.lblKingaku49Calc49.Text = "44"
        Me.lblKingaku49Calc49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku49CalcSig04
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKingaku49CalcSig04.Appearance = Appearance55
        Me.lblKingaku49CalcSig04.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku49CalcSig04.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku49CalcSig04.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku49CalcSig04.JustifyFull = True
        Me.lblKingaku49CalcSig04.Location = New System.Drawing.Point(318, 964)
        Me.lblKingaku49CalcSig04.Name = "lblKingaku49CalcSig04"
        Me.lblKingaku49CalcSig04.Size = New System.Drawing.Size(5, 12)
        Me.lblKingaku49CalcSig04.TabIndex = 2541
        Me.lblKingaku49CalcSig04.Text = "－"
        '
        'lblNo46
        '
        Me.lblNo46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo46.IsEllipse = True
        Me.lblNo46.Location = New System.Drawing.Point(364, 823)
        Me.lblNo46.Name = "lblNo46"
        Me.lblNo46.Size = New System.Drawing.Size(20, 20)
        Me.lblNo46.TabIndex = 2540
        Me.lblNo46.TabStop = False
        Me.lblNo46.Text = "42"
        Me.lblNo46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHeadKimatsuKobetsuShihonKingaku
        '
        Me.txtHeadKimatsuKobetsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuKobetsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuKobetsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtHeadKimatsuKobetsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuKobetsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuKobetsuShihonKingaku.Location = New System.Drawing.Point(712, 1278)
        Me.txtHeadKimatsuKobetsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuKobetsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuKobetsuShihonKingaku.Name = "txtHeadKimatsuKobetsuShihonKingaku"
        Me.txtHeadKimatsuKobetsuShihonKingaku.ReadOnly = True
        Me.txtHeadKimatsuKobetsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AllowDecimalPoint Or GrapeCity.Win.Input.KeyActions.AllowExponent) _
                                                    Or GrapeCity.Win.Input.KeyActions.AllowNegative), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtHeadKimatsuKobetsuShihonKingaku.Size = New System.Drawing.Size(108, 20)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Siding, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuKobetsuShihonKingaku.TabIndex = 17
        Me.txtHeadKimatsuKobetsuShihonKingaku.TabStop = False
        Me.txtHeadKimatsuKobetsuShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadKimatsuKobetsuShihonKingaku.Value = Nothing
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashedVertical
        Me.JalnorexLine114.Location = New System.Drawing.Point(681, 272)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine114.TabIndex = 2536
        Me.JalnorexLine114.TabStop = False
        '
        'lblKimatsuShihonto1
        '
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonto1.Appearance = Appearance68
        Me.lblKimatsuShihonto1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonto1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonto1.JustifyFull = True
        Me.lblKimatsuShihonto1.Location = New System.Drawing.Point(510, 291)
        Me.lblKimatsuShihonto1.Name = "lblKimatsuShihonto1"
        Me.lblKimatsuShihonto1.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonto1.TabIndex = 2534
        Me.lblKimatsuShihonto1.Text = "期末現在の"
        '
        'lblKimatsuShihonto2
        '
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonto2.Appearance = Appearance69
    End Sub

#End Region

End Class
