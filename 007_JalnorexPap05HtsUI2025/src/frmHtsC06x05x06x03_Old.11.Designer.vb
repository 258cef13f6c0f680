Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsC06x05x06x03_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHikazeiGasKyokyugyoGaku1
        '
        Me.lblHikazeiGasKyokyugyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiGasKyokyugyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiGasKyokyugyoGaku1.JustifyFull = True
        Me.lblHikazeiGasKyokyugyoGaku1.Location = New System.Drawing.Point(2, 383)
        Me.lblHikazeiGasKyokyugyoGaku1.Name = "lblHikazeiGasKyokyugyoGaku1"
        Me.lblHikazeiGasKyokyugyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiGasKyokyugyoGaku1.TabIndex = 2455
        Me.lblHikazeiGasKyokyugyoGaku1.Text = "⑪のうち特定ガス供給業に"
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine112.Location = New System.Drawing.Point(0, 496)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine112.TabIndex = 2454
        Me.JalnorexLine112.TabStop = False
        '
        'lblRodoshaHakenShogaku2
        '
        Me.lblRodoshaHakenShogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenShogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenShogaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenShogaku2.IsEllipse = True
        Me.lblRodoshaHakenShogaku2.Location = New System.Drawing.Point(416, 53)
        Me.lblRodoshaHakenShogaku2.Name = "lblRodoshaHakenShogaku2"
        Me.lblRodoshaHakenShogaku2.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenShogaku2.TabIndex = 2447
        Me.lblRodoshaHakenShogaku2.TabStop = False
        Me.lblRodoshaHakenShogaku2.Text = "35"
        Me.lblRodoshaHakenShogaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRodoshaHakenShogaku3
        '
        Me.lblRodoshaHakenShogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenShogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenShogaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenShogaku3.IsEllipse = True
        Me.lblRodoshaHakenShogaku3.Location = New System.Drawing.Point(455, 53)
        Me.lblRodoshaHakenShogaku3.Name = "lblRodoshaHakenShogaku3"
        Me.lblRodoshaHakenShogaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenShogaku3.TabIndex = 2446
        Me.lblRodoshaHakenShogaku3.TabStop = False
        Me.lblRodoshaHakenShogaku3.Text = "36"
        Me.lblRodoshaHakenShogaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRodoshaHakenKojogaku5
        '
        Me.lblRodoshaHakenKojogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenKojogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenKojogaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenKojogaku5.IsEllipse = True
        Me.lblRodoshaHakenKojogaku5.Location = New System.Drawing.Point(631, 126)
        Me.lblRodoshaHakenKojogaku5.Name = "lblRodoshaHakenKojogaku5"
        Me.lblRodoshaHakenKojogaku5.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenKojogaku5.TabIndex = 2444
        Me.lblRodoshaHakenKojogaku5.TabStop = False
        Me.lblRodoshaHakenKojogaku5.Text = "37"
        Me.lblRodoshaHakenKojogaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiShotokukazeiJigyogakuNo
        '
        Me.lblHikazeiShotokukazeiJigyogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShotokukazeiJigyogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiShotokukazeiJigyogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiShotokukazeiJigyogakuNo.IsEllipse = True
        Me.lblHikazeiShotokukazeiJigyogakuNo.Location = New System.Drawing.Point(253, 270)
        Me.lblHikazeiShotokukazeiJigyogakuNo.Name = "lblHikazeiShotokukazeiJigyogakuNo"
        Me.lblHikazeiShotokukazeiJigyogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiShotokukazeiJigyogakuNo.TabIndex = 2443
        Me.lblHikazeiShotokukazeiJigyogakuNo.TabStop = False
        Me.lblHikazeiShotokukazeiJigyogakuNo.Text = "39"
        Me.lblHikazeiShotokukazeiJigyogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRodoshaHakenHoshuKyuyogakuTotalNo
        '
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.IsEllipse = True
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.Location = New System.Drawing.Point(253, 116)
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.Name = "lblRodoshaHakenHoshuKyuyogakuTotalNo"
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.TabIndex = 2440
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.TabStop = False
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.Text = "35"
        Me.lblRodoshaHakenHoshuKyuyogakuTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRodoshaHakenKojogakuNo
        '
        Me.lblRodoshaHakenKojogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenKojogakuNo.IsEllipse = True
        Me.lblRodoshaHakenKojogakuNo.Location = New System.Drawing.Point(663, 116)
        Me.lblRodoshaHakenKojogakuNo.Name = "lblRodoshaHakenKojogakuNo"
        Me.lblRodoshaHakenKojogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenKojogakuNo.TabIndex = 2441
        Me.lblRodoshaHakenKojogakuNo.TabStop = False
        Me.lblRodoshaHakenKojogakuNo.Text = "38"
        Me.lblRodoshaHakenKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRodoshaHakenShogakuNo
        '
        Me.lblRodoshaHakenShogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenShogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenShogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenShogakuNo.IsEllipse = True
        Me.lblRodoshaHakenShogakuNo.Location = New System.Drawing.Point(663, 54)
        Me.lblRodoshaHakenShogakuNo.Name = "lblRodoshaHakenShogakuNo"
        Me.lblRodoshaHakenShogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenShogakuNo.TabIndex = 2442
        Me.lblRodoshaHakenShogakuNo.TabStop = False
        Me.lblRodoshaHakenShogakuNo.Text = "37"
        Me.lblRodoshaHakenShogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRodoshaHakenHakensakiShiharaiKingakuTotalNo
        '
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.IsEllipse = True
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.Location = New System.Drawing.Point(253, 178)
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.Name = "lblRodoshaHakenHakensakiShiharaiKingakuTotalNo"
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.TabIndex = 2439
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.TabStop = False
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.Text = "36"
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine61.Location = New System.Drawing.Point(1, 432)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine61.TabIndex = 2438
        Me.JalnorexLine61.TabStop = False
        '
        'txtHikazeiKojogaku
        '
        Me.txtHikazeiKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHikazeiKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtHikazeiKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiKojogaku.Location = New System.Drawing.Point(278, 452)
        Me.txtHikazeiKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikazeiKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikazeiKojogaku.Name = "txtHikazeiKojogaku"
        Me.txtHikazeiKojogaku.ReadOnly = True
        Me.txtHikazeiKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultTopDataEnter, GrapeCity.Win.Input.KeyActions.ResultMoveToLeft})
        Me.txtHikazeiKojogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikazeiKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiKojogaku.TabIndex = 8
        Me.txtHikazeiKojogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikazeiKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiKojogaku.Value = Nothing
        '
        'lblHikazeiShunyukazeiJigyogaku4
        '
        Me.lblHikazeiShunyukazeiJigyogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShunyukazeiJigyogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiShunyukazeiJigyogaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiShunyukazeiJigyogaku4.IsEllipse = True
        Me.lblHikazeiShunyukazeiJigyogaku4.Location = New System.Drawing.Point(133, 341)
        Me.lblHikazeiShunyukazeiJigyogaku4.Name = "lblHikazeiShunyukazeiJigyogaku4"
        Me.lblHikazeiShunyukazeiJigyogaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiShunyukazeiJigyogaku4.TabIndex = 2429
        Me.lblHikazeiShunyukazeiJigyogaku4.TabStop = False
        Me.lblHikazeiShunyukazeiJigyogaku4.Text = "46"
        Me.lblHikazeiShunyukazeiJigyogaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiShotokukazeiJigyogaku4
        '
        Me.lblHikazeiShotokukazeiJigyogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShotokukazeiJigyogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiShotokukazeiJigyogaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiShotokukazeiJigyogaku4.IsEllipse = True
        Me.lblHikazeiShotokukazeiJigyogaku4.Location = New System.Drawing.Point(94, 280)
        Me.lblHikazeiShotokukazeiJigyogaku4.Name = "lblHikazeiShotokukazeiJigyogaku4"
        Me.lblHikazeiShotokukazeiJigyogaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiShotokukazeiJigyogaku4.TabIndex = 2429
        Me.lblHikazeiShotokukazeiJigyogaku4.TabStop = False
        Me.lblHikazeiShotokukazeiJigyogaku4.Text = "46"
        Me.lblHikazeiShotokukazeiJigyogaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku3
        '
        Me.lblHikazeiKojogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku3.IsEllipse = True
        Me.lblHikazeiKojogaku3.Location = New System.Drawing.Point(109, 437)
        Me.lblHikazeiKojogaku3.Name = "lblHikazeiKojogaku3"
        Me.lblHikazeiKojogaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku3.TabIndex = 2430
        Me.lblHikazeiKojogaku3.TabStop = False
        Me.lblHikazeiKojogaku3.Text = "39"
        Me.lblHikazeiKojogaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiShunyukazeiJigyogaku3
        '
        Me.lblHikazeiShunyukazeiJigyogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShunyukazeiJigyogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiShunyukazeiJigyogaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiShunyukazeiJigyogaku3.IsEllipse = True
        Me.lblHikazeiShunyukazeiJigyogaku3.Location = New System.Drawing.Point(100, 341)
        Me.lblHikazeiShunyukazeiJigyogaku3.Name = "lblHikazeiShunyukazeiJigyogaku3"
        Me.lblHikazeiShunyukazeiJigyogaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiShunyukazeiJigyogaku3.TabIndex = 2428
        Me.lblHikazeiShunyukazeiJigyogaku3.TabStop = False
        Me.lblHikazeiShunyukazeiJigyogaku3.Text = "44"
        Me.lblHikazeiShunyukazeiJigyogaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiShotokukazeiJigyogaku3
        '
        Me.lblHikazeiShotokukazeiJigyogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShotokukazeiJigyogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiShotokukazeiJigyogaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiShotokukazeiJigyogaku3.IsEllipse = True
        Me.lblHikazeiShotokukazeiJigyogaku3.Location = New System.Drawing.Point(59, 280)
        Me.lblHikazeiShotokukazeiJigyogaku3.Name = "lblHikazeiShotokukazeiJigyogaku3"
        Me.lblHikazeiShotokukazeiJigyogaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiShotokukazeiJigyogaku3.TabIndex = 2428
        Me.lblHikazeiShotokukazeiJigyogaku3.TabStop = False
        Me.lblHikazeiShotokukazeiJigyogaku3.Text = "43"
        Me.lblHikazeiShotokukazeiJigyogaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiJyugyoshasuNo
        '
        Me.lblHikazeiJyugyoshasuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJyugyoshasuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiJyugyoshasuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiJyugyoshasuNo.IsEllipse = True
        Me.lblHikazeiJyugyoshasuNo.Location = New System.Drawing.Point(663, 455)
        Me.lblHikazeiJyugyoshasuNo.Name = "lblHikazeiJyugyoshasuNo"
        Me.lblHikazeiJyugyoshasuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiJyugyoshasuNo.TabIndex = 2418
        Me.lblHikazeiJyugyoshasuNo.TabStop = False
        Me.lblHikazeiJyugyoshasuNo.Text = "46"
        Me.lblHikazeiJyugyoshasuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiShunyukazeiJigyogakuNo
        '
        Me.lblHikazeiShunyukazeiJigyogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShunyukazeiJigyogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiShunyukazeiJigyogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiShunyukazeiJigyogakuNo.IsEllipse = True
        Me.lblHikazeiShunyukazeiJigyogakuNo.Location = New System.Drawing.Point(253, 331)
        Me.lblHikazeiShunyukazeiJigyogakuNo.Name = "lblHikazeiShunyukazeiJigyogakuNo"
        Me.lblHikazeiShunyukazeiJigyogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiShunyukazeiJigyogakuNo.TabIndex = 2417
        Me.lblHikazeiShunyukazeiJigyogakuNo.TabStop = False
        Me.lblHikazeiShunyukazeiJigyogakuNo.Text = "40"
        Me.lblHikazeiShunyukazeiJigyogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiShunyukazeiJyugyoshasuNo
        '
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.IsEllipse = True
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.Location = New System.Drawing.Point(663, 331)
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.Name = "lblHikazeiShunyukazeiJyugyoshasuNo"
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.TabIndex = 2417
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.TabStop = False
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.Text = "44"
        Me.lblHikazeiShunyukazeiJyugyoshasuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiShotokukazeiJyugyoshasuNo
        '
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.IsEllipse = True
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.Location = New System.Drawing.Point(663, 270)
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.Name = "lblHikazeiShotokukazeiJyugyoshasuNo"
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.TabIndex = 2417
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.TabStop = False
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.Text = "43"
        Me.lblHikazeiShotokukazeiJyugyoshasuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogakuNo
        '
        Me.lblHikazeiKojogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogakuNo.IsEllipse = True
        Me.lblHikazeiKojogakuNo.Location = New System.Drawing.Point(253, 455)
        Me.lblHikazeiKojogakuNo.Name = "lblHikazeiKojogakuNo"
        Me.lblHikazeiKojogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogakuNo.TabIndex = 2416
        Me.lblHikazeiKojogakuNo.TabStop = False
        Me.lblHikazeiKojogakuNo.Text = "42"
        Me.lblHikazeiKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHikazeiShunyukazeiJyugyoshasu
        '
        Me.txtHikazeiShunyukazeiJyugyoshasu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiShunyukazeiJyugyoshasu.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtHikazeiShunyukazeiJyugyoshasu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShunyukazeiJyugyoshasu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShunyukazeiJyugyoshasu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiShunyukazeiJyugyoshasu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShunyukazeiJyugyoshasu.Location = New System.Drawing.Point(686, 328)
        Me.txtHikazeiShunyukazeiJyugyoshasu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtHikazeiShunyukazeiJyugyoshasu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtHikazeiShunyukazeiJyugyoshasu.Name = "txtHikazeiShunyukazeiJyugyoshasu"
        Me.txtHikazeiShunyukazeiJyugyoshasu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultTopDataEnter, GrapeCity.Win.Input.KeyActions.ResultMoveToLeft})
        Me.txtHikazeiShunyukazeiJyugyoshasu.Size = New System.Drawing.Size(126, 20)
        Me.txtHikazeiShunyukazeiJyugyoshasu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShunyukazeiJyugyoshasu.TabIndex = 10
        Me.txtHikazeiShunyukazeiJyugyoshasu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikazeiShunyukazeiJyugyoshasu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiShunyukazeiJyugyoshasu.Value = Nothing
        '
        'txtHikazeiShotokukazeiJyugyoshasu
        '
        Me.txtHikazeiShotokukazeiJyugyoshasu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiShotokukazeiJyugyoshasu.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtHikazeiShotokukazeiJyugyoshasu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShotokukazeiJyugyoshasu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShotokukazeiJyugyoshasu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiShotokukazeiJyugyoshasu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShotokukazeiJyugyoshasu.Location = New System.Drawing.Point(686, 267)
        Me.txtHikazeiShotokukazeiJyugyoshasu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtHikazeiShotokukazeiJyugyoshasu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtHikazeiShotokukazeiJyugyoshasu.Name = "txtHikazeiShotokukazeiJyugyoshasu"
        Me.txtHikazeiShotokukazeiJyugyoshasu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultTopDataEnter, GrapeCity.Win.Input.KeyActions.ResultMoveToLeft})
        Me.txtHikazeiShotokukazeiJyugyoshasu.Size = New System.Drawing.Size(126, 20)
        Me.txtHikazeiShotokukazeiJyugyoshasu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShotokukazeiJyugyoshasu.TabIndex = 9
        Me.txtHikazeiShotokukazeiJyugyoshasu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikazeiShotokukazeiJyugyoshasu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiShotokukazeiJyugyoshasu.Value = Nothing
        '
        'lblHikazeiShotokukazeiJyugyoshasuNin
        '
        Me.lblHikazeiShotokukazeiJyugyoshasuNin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Middle"
        Me.lblHikazeiShotokukazeiJyugyoshasuNin.Appearance = appearance64
        Me.lblHikazeiShotokukazeiJyugyoshasuNin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotokukazeiJyugyoshasuNin.Location = New System.Drawing.Point(799, 249)
        Me.lblHikazeiShotokukazeiJyugyoshasuNin.Name = "lblHikazeiShotokukazeiJyugyoshasuNin"
        Me.lblHikazeiShotokukazeiJyugyoshasuNin.Size = New System.Drawing.Size(15, 15)
        Me.lblHikazeiShotokukazeiJyugyoshasuNin.TabIndex = 2402
        Me.lblHikazeiShotokukazeiJyugyoshasuNin.Text = "人"
        '
        'txtHikazeiJyugyoshasu
        '
        Me.txtHikazeiJyugyoshasu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiJyugyoshasu.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtHikazeiJyugyoshasu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiJyugyoshasu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiJyugyoshasu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiJyugyoshasu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiJyugyoshasu.Location = New System.Drawing.Point(686, 452)
        Me.txtHikazeiJyugyoshasu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtHikazeiJyugyoshasu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtHikazeiJyugyoshasu.Name = "txtHikazeiJyugyoshasu"
        Me.txtHikazeiJyugyoshasu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultTopDataEnter, GrapeCity.Win.Input.KeyActions.ResultMoveToLeft})
        Me.txtHikazeiJyugyoshasu.Size = New System.Drawing.Size(126, 20)
        Me.txtHikazeiJyugyoshasu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiJyugyoshasu.TabIndex = 11
        Me.txtHikazeiJyugyoshasu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikazeiJyugyoshasu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiJyugyoshasu.Value = Nothing
        '
        'txtHikazeiShunyukazeiJigyogaku
        '
        Me.txtHikazeiShunyukazeiJigyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiShunyukazeiJigyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtHikazeiShunyukazeiJigyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShunyukazeiJigyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShunyukazeiJigyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiShunyukazeiJigyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShunyukazeiJigyogaku.Location = New System.Drawing.Point(278, 328)
        Me.txtHikazeiShunyukazeiJigyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikazeiShunyukazeiJigyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikazeiShunyukazeiJigyogaku.Name = "txtHikazeiShunyukazeiJigyogaku"
        Me.txtHikazeiShunyukazeiJigyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultTopDataEnter, GrapeCity.Win.Input.KeyActions.ResultMoveToLeft})
        Me.txtHikazeiShunyukazeiJigyogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikazeiShunyukazeiJigyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShunyukazeiJigyogaku.TabIndex = 7
        Me.txtHikazeiShunyukazeiJigyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikazeiShunyukazeiJigyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiShunyukazeiJigyogaku.Value = Nothing
        '
        'txtHikazeiShotokukazeiJigyogaku
        '
        Me.txtHikazeiShotokukazeiJigyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiShotokukazeiJigyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtHikazeiShotokukazeiJigyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShotokukazeiJigyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShotokukazeiJigyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiShotokukazeiJigyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShotokukazeiJigyogaku.Location = New System.Drawing.Point(278, 267)
        Me.txtHikazeiShotokukazeiJigyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikazeiShotokukazeiJigyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikazeiShotokukazeiJigyogaku.Name = "txtHikazeiShotokukazeiJigyogaku"
        Me.txtHikazeiShotokukazeiJigyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultDefaultControlEntry, GrapeCity.Win.Input.KeyActions.ResultTopDataEnter, GrapeCity.Win.Input.KeyActions.ResultMoveToLeft})
        Me.txtHikazeiShotokukazeiJigyogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikazeiShotokukazeiJigyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShotokukazeiJigyogaku.TabIndex = 6
        Me.txtHikazeiShotokukazeiJigyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikazeiShotokukazeiJigyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiShotokukazeiJigyogaku.Value = Nothing
        '
        'lblHikazeiShotokukazeiJigyogakuYen
        '
        Me.lblHikazeiShotokukazeiJigyogakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Middle"
        Me.lblHikazeiShotokukazeiJigyogakuYen.Appearance = appearance65
        Me.lblHikazeiShotokukazeiJigyogakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotokukazeiJigyogakuYen.Location = New System.Drawing.Point(391, 249)
        Me.lblHikazeiShotokukazeiJigyogakuYen.Name = "lblHikazeiShotokukazeiJigyogakuYen"
        Me.lblHikazeiShotokukazeiJigyogakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblHikazeiShotokukazeiJigyogakuYen.TabIndex = 2392
        Me.lblHikazeiShotokukazeiJigyogakuYen.Text = "円"
        '
        'txtRodoshaHakenKojogaku
        '
        Me.txtRodoshaHakenKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoshaHakenKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtRodoshaHakenKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlay, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoshaHakenKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenKojogaku.Location = New System.Drawing.Point(686, 113)
    End Sub

End Class
