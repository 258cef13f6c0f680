Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06x05x06x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKoyoAnteiKoyoAnteiKojogaku
        '
        Me.txtKoyoAnteiKoyoAnteiKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoAnteiKoyoAnteiKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoAnteiKoyoAnteiKojogaku.Name = "txtKoyoAnteiKoyoAnteiKojogaku"
        Me.txtKoyoAnteiKoyoAnteiKojogaku.ReadOnly = True
        Me.txtKoyoAnteiKoyoAnteiKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoAnteiKoyoAnteiKojogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoAnteiKoyoAnteiKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKoyoAnteiKojogaku.TabIndex = 2
        Me.txtKoyoAnteiKoyoAnteiKojogaku.TabStop = False
        Me.txtKoyoAnteiKoyoAnteiKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKoyoAnteiKoyoAnteiKojogaku.Value = Nothing
        '
        'txtHoshuKyuyoGaku
        '
        Me.txtHoshuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHoshuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.PropertyDefaultValue
        Me.txtHoshuKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHoshuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHoshuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHoshuKyuyoGaku.Location = New System.Drawing.Point(278, 49)
        Me.txtHoshuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHoshuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHoshuKyuyoGaku.Name = "txtHoshuKyuyoGaku"
        Me.txtHoshuKyuyoGaku.ReadOnly = True
        Me.txtHoshuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHoshuKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHoshuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshuKyuyoGaku.TabIndex = 1
        Me.txtHoshuKyuyoGaku.TabStop = False
        Me.txtHoshuKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHoshuKyuyoGaku.Value = Nothing
        '
        'lblFukakachiKojogakuNo
        '
        Me.lblFukakachiKojogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblFukakachiKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukakachiKojogakuNo.IsEllipse = True
        Me.lblFukakachiKojogakuNo.Location = New System.Drawing.Point(663, 109)
        Me.lblFukakachiKojogakuNo.Name = "lblFukakachiKojogakuNo"
        Me.lblFukakachiKojogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblFukakachiKojogakuNo.TabIndex = 2421
        Me.lblFukakachiKojogakuNo.TabStop = False
        Me.lblFukakachiKojogakuNo.Text = "51"
        Me.lblFukakachiKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoAnteiKojogakuChoseiRateNo
        '
        Me.lblKoyoAnteiKojogakuChoseiRateNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojogakuChoseiRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKoyoAnteiKojogakuChoseiRateNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoyoAnteiKojogakuChoseiRateNo.IsEllipse = True
        Me.lblKoyoAnteiKojogakuChoseiRateNo.Location = New System.Drawing.Point(663, 52)
        Me.lblKoyoAnteiKojogakuChoseiRateNo.Name = "lblKoyoAnteiKojogakuChoseiRateNo"
        Me.lblKoyoAnteiKojogakuChoseiRateNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoAnteiKojogakuChoseiRateNo.TabIndex = 2420
        Me.lblKoyoAnteiKojogakuChoseiRateNo.TabStop = False
        Me.lblKoyoAnteiKojogakuChoseiRateNo.Text = "50"
        Me.lblKoyoAnteiKojogakuChoseiRateNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoAnteiKoyoAnteiKojogakuNo
        '
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.IsEllipse = True
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.Location = New System.Drawing.Point(253, 109)
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.Name = "lblKoyoAnteiKoyoAnteiKojogakuNo"
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.TabIndex = 2419
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.TabStop = False
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.Text = "49"
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHoshuKyuyoGakuNo
        '
        Me.lblHoshuKyuyoGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHoshuKyuyoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHoshuKyuyoGakuNo.IsEllipse = True
        Me.lblHoshuKyuyoGakuNo.Location = New System.Drawing.Point(253, 52)
        Me.lblHoshuKyuyoGakuNo.Name = "lblHoshuKyuyoGakuNo"
        Me.lblHoshuKyuyoGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHoshuKyuyoGakuNo.TabIndex = 2418
        Me.lblHoshuKyuyoGakuNo.TabStop = False
        Me.lblHoshuKyuyoGakuNo.Text = "48"
        Me.lblHoshuKyuyoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoAnteiKoyoAnteiKojogaku2
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Appearance = Appearance9
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Location = New System.Drawing.Point(154, 119)
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Name = "lblKoyoAnteiKoyoAnteiKojogaku2"
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Size = New System.Drawing.Size(91, 16)
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.TabIndex = 2415
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Text = "別表５の２⑨"
        '
        'lblKoyoAnteiKoyoAnteiKojogaku1
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Appearance = Appearance10
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.JustifyFull = True
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Location = New System.Drawing.Point(2, 101)
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Name = "lblKoyoAnteiKoyoAnteiKojogaku1"
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Size = New System.Drawing.Size(130, 16)
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.TabIndex = 2414
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Text = "雇用安定控除額"
        '
        'lblHoshuKyuyoGaku2
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHoshuKyuyoGaku2.Appearance = Appearance11
        Me.lblHoshuKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoGaku2.Location = New System.Drawing.Point(154, 61)
        Me.lblHoshuKyuyoGaku2.Name = "lblHoshuKyuyoGaku2"
        Me.lblHoshuKyuyoGaku2.Size = New System.Drawing.Size(91, 16)
        Me.lblHoshuKyuyoGaku2.TabIndex = 2413
        Me.lblHoshuKyuyoGaku2.Text = "別表５の２①"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(680, 29)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine43.TabIndex = 2412
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(658, 29)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine44.TabIndex = 2411
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(410, 29)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine41.TabIndex = 2410
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 87)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine34.TabIndex = 2409
        Me.JalnorexLine34.TabStop = False
        '
        'lblFukakachiKojogakuYen
        '
        Me.lblFukakachiKojogakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFukakachiKojogakuYen.Appearance = Appearance12
        Me.lblFukakachiKojogakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukakachiKojogakuYen.Location = New System.Drawing.Point(799, 91)
        Me.lblFukakachiKojogakuYen.Name = "lblFukakachiKojogakuYen"
        Me.lblFukakachiKojogakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblFukakachiKojogakuYen.TabIndex = 2408
        Me.lblFukakachiKojogakuYen.Text = "円"
        '
        'lblHoshuKyuyoGaku1
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHoshuKyuyoGaku1.Appearance = Appearance13
        Me.lblHoshuKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoGaku1.JustifyFull = True
        Me.lblHoshuKyuyoGaku1.Location = New System.Drawing.Point(2, 41)
        Me.lblHoshuKyuyoGaku1.Name = "lblHoshuKyuyoGaku1"
        Me.lblHoshuKyuyoGaku1.Size = New System.Drawing.Size(130, 16)
        Me.lblHoshuKyuyoGaku1.TabIndex = 2320
        Me.lblHoshuKyuyoGaku1.Text = "報酬給与額"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(270, 29)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine56.TabIndex = 2263
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine85.Location = New System.Drawing.Point(248, 29)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine85.TabIndex = 2142
        Me.JalnorexLine85.TabStop = False
        '
        'pnlMiddle6
        '
        Me.pnlMiddle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku4)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku3)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGaku4)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGaku3)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku13)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku12)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku11)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku9)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku8)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku7)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku5)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku4)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku10)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku6)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGakuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoJyugyoshasuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoJyugyoshasu2)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoJyugyoshasu1)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGaku2)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGaku1)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine112)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogaku2)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogaku3)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku5)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogakuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuTotalNo)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogakuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogakuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine61)
        Me.pnlMiddle6.Controls.Add(Me.txtHikazeiKojogaku)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogaku4)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogaku4)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku3)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogaku3)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogaku3)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiJyugyoshasuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogakuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJyugyoshasuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJyugyoshasuNo)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogakuNo)
        Me.pnlMiddle6.Controls.Add(Me.txtHikazeiShunyukazeiJyugyoshasu)
        Me.pnlMiddle6.Controls.Add(Me.txtHikazeiShotokukazeiJyugyoshasu)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJyugyoshasuNin)
        Me.pnlMiddle6.Controls.Add(Me.txtHikazeiJyugyoshasu)
        Me.pnlMiddle6.Controls.Add(Me.txtHikazeiShunyukazeiJigyogaku)
        Me.pnlMiddle6.Controls.Add(Me.txtHikazeiShotokukazeiJigyogaku)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogakuYen)
        Me.pnlMiddle6.Controls.Add(Me.txtRodoshaHakenKojogaku)
        Me.pnlMiddle6.Controls.Add(Me.txtRodoshaHakenShogaku)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogakuYen)
        Me.pnlMiddle6.Controls.Add(Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal)
        Me.pnlMiddle6.Controls.Add(Me.txtRodoshaHakenHoshuKyuyogakuTotal)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuYen)
        Me.pnlMiddle6.Controls.Add(Me.txtRodoshaHakenHoshuKyuyogaku)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiJyugyoshasu2)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiJyugyoshasu1)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJyugyoshasu2)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJyugyoshasu2)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJyugyoshasu1)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJyugyoshasu1)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku1)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogaku2)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogaku2)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogaku1)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogaku1)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku2)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku1)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogaku1)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal3)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuTotal2)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuTotal1)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuTotal3)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogaku1)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogaku2)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazei)
        Me.pnlMiddle6.Controls.Add(Me.lblRodoshaHaken)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine53)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine51)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine50)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine49)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine52)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine32)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine36)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine35)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine33)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine31)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine26)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine25)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine29)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine28)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine27)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine24)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine30)
        Me.pnlMiddle6.Controls.Add(Me.JalnorexLine55)
        Me.pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku2)
        Me.pnlMiddle6.Location = New System.Drawing.Point(1, 1508)
        Me.pnlMiddle6.Name = "pnlMiddle6"
        Me.pnlMiddle6.Size = New System.Drawing.Size(820, 498)
        Me.pnlMiddle6.TabIndex = 7
        '
        'lblRodoshaHakenKojogaku4
        '
        Me.lblRodoshaHakenKojogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenKojogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenKojogaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenKojogaku4.IsEllipse = True
        Me.lblRodoshaHakenKojogaku4.Location = New System.Drawing.Point(599, 126)
        Me.lblRodoshaHakenKojogaku4.Name = "lblRodoshaHakenKojogaku4"
        Me.lblRodoshaHakenKojogaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenKojogaku4.TabIndex = 2477
        Me.lblRodoshaHakenKojogaku4.TabStop = False
        Me.lblRodoshaHakenKojogaku4.Text = "35"
        Me.lblRodoshaHakenKojogaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRodoshaHakenKojogaku3
        '
        Me.lblRodoshaHakenKojogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenKojogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenKojogaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenKojogaku3.IsEllipse = True
        Me.lblRodoshaHakenKojogaku3.Location = New System.Drawing.Point(558, 126)
        Me.lblRodoshaHakenKojogaku3.Name = "lblRodoshaHakenKojogaku3"
        Me.lblRodoshaHakenKojogaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenKojogaku3.TabIndex = 2476
        Me.lblRodoshaHakenKojogaku3.TabStop = False
        Me.lblRodoshaHakenKojogaku3.Text = "35"
        Me.lblRodoshaHakenKojogaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiGasKyokyugyoGaku4
        '
        Me.lblHikazeiGasKyokyugyoGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiGasKyokyugyoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiGasKyokyugyoGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiGasKyokyugyoGaku4.IsEllipse = True
        Me.lblHikazeiGasKyokyugyoGaku4.Location = New System.Drawing.Point(133, 403)
        Me.lblHikazeiGasKyokyugyoGaku4.Name = "lblHikazeiGasKyokyugyoGaku4"
        Me.lblHikazeiGasKyokyugyoGaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiGasKyokyugyoGaku4.TabIndex = 2475
        Me.lblHikazeiGasKyokyugyoGaku4.TabStop = False
        Me.lblHikazeiGasKyokyugyoGaku4.Text = "47"
        Me.lblHikazeiGasKyokyugyoGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiGasKyokyugyoGaku3
        '
        Me.lblHikazeiGasKyokyugyoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiGasKyokyugyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiGasKyokyugyoGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiGasKyokyugyoGaku3.IsEllipse = True
        Me.lblHikazeiGasKyokyugyoGaku3.Location = New System.Drawing.Point(100, 403)
        Me.lblHikazeiGasKyokyugyoGaku3.Name = "lblHikazeiGasKyokyugyoGaku3"
        Me.lblHikazeiGasKyokyugyoGaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiGasKyokyugyoGaku3.TabIndex = 2474
        Me.lblHikazeiGasKyokyugyoGaku3.TabStop = False
        Me.lblHikazeiGasKyokyugyoGaku3.Text = "46"
        Me.lblHikazeiGasKyokyugyoGaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku13
        '
        Me.lblHikazeiKojogaku13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku13.IsEllipse = True
        Me.lblHikazeiKojogaku13.Location = New System.Drawing.Point(175, 471)
        Me.lblHikazeiKojogaku13.Name = "lblHikazeiKojogaku13"
        Me.lblHikazeiKojogaku13.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku13.TabIndex = 2473
        Me.lblHikazeiKojogaku13.TabStop = False
        Me.lblHikazeiKojogaku13.Text = "42"
        Me.lblHikazeiKojogaku13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku12
        '
        Me.lblHikazeiKojogaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku12.IsEllipse = True
        Me.lblHikazeiKojogaku12.Location = New System.Drawing.Point(141, 471)
        Me.lblHikazeiKojogaku12.Name = "lblHikazeiKojogaku12"
        Me.lblHikazeiKojogaku12.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku12.TabIndex = 2472
        Me.lblHikazeiKojogaku12.TabStop = False
        Me.lblHikazeiKojogaku12.Text = "39"
        Me.lblHikazeiKojogaku12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku11
        '
        Me.lblHikazeiKojogaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku11.IsEllipse = True
        Me.lblHikazeiKojogaku11.Location = New System.Drawing.Point(50, 471)
        Me.lblHikazeiKojogaku11.Name = "lblHikazeiKojogaku11"
        Me.lblHikazeiKojogaku11.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku11.TabIndex = 2471
        Me.lblHikazeiKojogaku11.TabStop = False
        Me.lblHikazeiKojogaku11.Text = "42"
        Me.lblHikazeiKojogaku11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku9
        '
        Me.lblHikazeiKojogaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku9.IsEllipse = True
        Me.lblHikazeiKojogaku9.Location = New System.Drawing.Point(154, 454)
        Me.lblHikazeiKojogaku9.Name = "lblHikazeiKojogaku9"
        Me.lblHikazeiKojogaku9.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku9.TabIndex = 2470
        Me.lblHikazeiKojogaku9.TabStop = False
        Me.lblHikazeiKojogaku9.Text = "41"
        Me.lblHikazeiKojogaku9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku8
        '
        Me.lblHikazeiKojogaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku8.IsEllipse = True
        Me.lblHikazeiKojogaku8.Location = New System.Drawing.Point(122, 454)
        Me.lblHikazeiKojogaku8.Name = "lblHikazeiKojogaku8"
        Me.lblHikazeiKojogaku8.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku8.TabIndex = 2469
        Me.lblHikazeiKojogaku8.TabStop = False
        Me.lblHikazeiKojogaku8.Text = "39"
        Me.lblHikazeiKojogaku8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku7
        '
        Me.lblHikazeiKojogaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku7.IsEllipse = True
        Me.lblHikazeiKojogaku7.Location = New System.Drawing.Point(50, 454)
        Me.lblHikazeiKojogaku7.Name = "lblHikazeiKojogaku7"
        Me.lblHikazeiKojogaku7.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku7.TabIndex = 2468
        Me.lblHikazeiKojogaku7.TabStop = False
        Me.lblHikazeiKojogaku7.Text = "41"
        Me.lblHikazeiKojogaku7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku5
        '
        Me.lblHikazeiKojogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku5.IsEllipse = True
        Me.lblHikazeiKojogaku5.Location = New System.Drawing.Point(193, 437)
        Me.lblHikazeiKojogaku5.Name = "lblHikazeiKojogaku5"
        Me.lblHikazeiKojogaku5.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku5.TabIndex = 2467
        Me.lblHikazeiKojogaku5.TabStop = False
        Me.lblHikazeiKojogaku5.Text = "40"
        Me.lblHikazeiKojogaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku4
        '
        Me.lblHikazeiKojogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikazeiKojogaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiKojogaku4.IsEllipse = True
        Me.lblHikazeiKojogaku4.Location = New System.Drawing.Point(164, 437)
        Me.lblHikazeiKojogaku4.Name = "lblHikazeiKojogaku4"
        Me.lblHikazeiKojogaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku4.TabIndex = 2466
        Me.lblHikazeiKojogaku4.TabStop = False
        Me.lblHikazeiKojogaku4.Text = "39"
        Me.lblHikazeiKojogaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikazeiKojogaku10
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblHikazeiKojogaku10.Appearance = Appearance14
        Me.lblHikazeiKojogaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiKojogaku10.JustifyFull = True
        Me.lblHikazeiKojogaku10.Location = New System.Drawing.Point(13, 471)
        Me.lblHikazeiKojogaku10.Name = "lblHikazeiKojogaku10"
        Me.lblHikazeiKojogaku10.Size = New System.Drawing.Size(212, 16)
        Me.lblHikazeiKojogaku10.TabIndex = 2465
        Me.lblHikazeiKojogaku10.Text = "⑮×   ／⑫又は   ×   ／⑫"
        '
        'lblHikazeiKojogaku6
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHikazeiKojogaku6.Appearance = Appearance15
        Me.lblHikazeiKojogaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiKojogaku6.JustifyFull = True
        Me.lblHikazeiKojogaku6.Location = New System.Drawing.Point(13, 454)
        Me.lblHikazeiKojogaku6.Name = "lblHikazeiKojogaku6"
        Me.lblHikazeiKojogaku6.Size = New System.Drawing.Size(212, 16)
        Me.lblHikazeiKojogaku6.TabIndex = 2464
        Me.lblHikazeiKojogaku6.Text = "⑮×  ／⑫、  ×  ／⑫、"
        '
        'lblRodoshaHakenHoshuKyuyogakuNo
        '
        Me.lblRodoshaHakenHoshuKyuyogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenHoshuKyuyogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblRodoshaHakenHoshuKyuyogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRodoshaHakenHoshuKyuyogakuNo.IsEllipse = True
        Me.lblRodoshaHakenHoshuKyuyogakuNo.Location = New System.Drawing.Point(253, 54)
        Me.lblRodoshaHakenHoshuKyuyogakuNo.Name = "lblRodoshaHakenHoshuKyuyogakuNo"
        Me.lblRodoshaHakenHoshuKyuyogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenHoshuKyuyogakuNo.TabIndex = 2461
    End Sub

End Class
End Namespace
