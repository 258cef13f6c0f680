Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Types
Imports Jalnorex.Pap05.Framework.Controls
Imports Jalnorex.Pap05.Framework.Utilities
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025.CommonData2025

Partial Public Class frmHtsC06x05x06x03_Old
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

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
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblFukakachiKojogakuNo.TabStop = False
        lblFukakachiKojogakuNo.Text = "50"
        lblFukakachiKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblKoyoAnteiKojogakuChoseiRateNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoAnteiKojogakuChoseiRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblKoyoAnteiKojogakuChoseiRateNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblKoyoAnteiKojogakuChoseiRateNo.IsEllipse = True
        Me.lblKoyoAnteiKojogakuChoseiRateNo.Location = New System.Drawing.Point(663, 52)
        Me.lblKoyoAnteiKojogakuChoseiRateNo.Name = "lblKoyoAnteiKojogakuChoseiRateNo"
        Me.lblKoyoAnteiKojogakuChoseiRateNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoAnteiKojogakuChoseiRateNo.TabIndex = 2420
        Me.lblKoyoAnteiKojogakuChoseiRateNo.TabStop = False
        lblKoyoAnteiKojogakuChoseiRateNo.Text = "49"
        lblKoyoAnteiKojogakuChoseiRateNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblKoyoAnteiKoyoAnteiKojogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoAnteiKoyoAnteiKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblKoyoAnteiKoyoAnteiKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblKoyoAnteiKoyoAnteiKojogakuNo.IsEllipse = True
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.Location = New System.Drawing.Point(253, 109)
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.Name = "lblKoyoAnteiKoyoAnteiKojogakuNo"
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.TabIndex = 2419
        Me.lblKoyoAnteiKoyoAnteiKojogakuNo.TabStop = False
        lblKoyoAnteiKoyoAnteiKojogakuNo.Text = "48"
        lblKoyoAnteiKoyoAnteiKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHoshuKyuyoGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHoshuKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHoshuKyuyoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblHoshuKyuyoGakuNo.IsEllipse = True
        Me.lblHoshuKyuyoGakuNo.Location = New System.Drawing.Point(253, 52)
        Me.lblHoshuKyuyoGakuNo.Name = "lblHoshuKyuyoGakuNo"
        Me.lblHoshuKyuyoGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHoshuKyuyoGakuNo.TabIndex = 2418
        Me.lblHoshuKyuyoGakuNo.TabStop = False
        lblHoshuKyuyoGakuNo.Text = "47"
        lblHoshuKyuyoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        lblKoyoAnteiKoyoAnteiKojogaku2.Appearance = Appearance1
        lblKoyoAnteiKoyoAnteiKojogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoAnteiKoyoAnteiKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Location = New System.Drawing.Point(154, 119)
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Name = "lblKoyoAnteiKoyoAnteiKojogaku2"
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.Size = New System.Drawing.Size(91, 16)
        Me.lblKoyoAnteiKoyoAnteiKojogaku2.TabIndex = 2415
        lblKoyoAnteiKoyoAnteiKojogaku2.Text = "別表５の２⑨"
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        lblKoyoAnteiKoyoAnteiKojogaku1.Appearance = Appearance2
        lblKoyoAnteiKoyoAnteiKojogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoAnteiKoyoAnteiKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKoyoAnteiKoyoAnteiKojogaku1.JustifyFull = True
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Location = New System.Drawing.Point(2, 101)
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Name = "lblKoyoAnteiKoyoAnteiKojogaku1"
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.Size = New System.Drawing.Size(130, 16)
        Me.lblKoyoAnteiKoyoAnteiKojogaku1.TabIndex = 2414
        lblKoyoAnteiKoyoAnteiKojogaku1.Text = "雇用安定控除額"
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        lblHoshuKyuyoGaku2.Appearance = Appearance3
        lblHoshuKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHoshuKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoGaku2.Location = New System.Drawing.Point(154, 61)
        Me.lblHoshuKyuyoGaku2.Name = "lblHoshuKyuyoGaku2"
        Me.lblHoshuKyuyoGaku2.Size = New System.Drawing.Size(91, 16)
        Me.lblHoshuKyuyoGaku2.TabIndex = 2413
        lblHoshuKyuyoGaku2.Text = "別表５の２①"
        JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine43.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(680, 29)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine43.TabIndex = 2412
        Me.JalnorexLine43.TabStop = False
        JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine44.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(658, 29)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine44.TabIndex = 2411
        Me.JalnorexLine44.TabStop = False
        JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine41.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(410, 29)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine41.TabIndex = 2410
        Me.JalnorexLine41.TabStop = False
        JalnorexLine34.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 87)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine34.TabIndex = 2409
        Me.JalnorexLine34.TabStop = False
        lblFukakachiKojogakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        lblFukakachiKojogakuYen.Appearance = Appearance4
        lblFukakachiKojogakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukakachiKojogakuYen.Location = New System.Drawing.Point(799, 91)
        Me.lblFukakachiKojogakuYen.Name = "lblFukakachiKojogakuYen"
        Me.lblFukakachiKojogakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblFukakachiKojogakuYen.TabIndex = 2408
        lblFukakachiKojogakuYen.Text = "円"
        Appearance5.TextVAlignAsString = "Middle"
        lblHoshuKyuyoGaku1.Appearance = Appearance5
        lblHoshuKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHoshuKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHoshuKyuyoGaku1.JustifyFull = True
        Me.lblHoshuKyuyoGaku1.Location = New System.Drawing.Point(2, 41)
        Me.lblHoshuKyuyoGaku1.Name = "lblHoshuKyuyoGaku1"
        Me.lblHoshuKyuyoGaku1.Size = New System.Drawing.Size(130, 16)
        Me.lblHoshuKyuyoGaku1.TabIndex = 2320
        lblHoshuKyuyoGaku1.Text = "報酬給与額"
        JalnorexLine56.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(270, 29)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine56.TabIndex = 2263
        Me.JalnorexLine56.TabStop = False
        JalnorexLine85.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine85.Location = New System.Drawing.Point(248, 29)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine85.TabIndex = 2142
        Me.JalnorexLine85.TabStop = False
        pnlMiddle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku4)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku3)
        pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGaku4)
        pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGaku3)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku13)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku12)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku11)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku9)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku8)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku7)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku5)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku4)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku10)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku6)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuNo)
        pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGakuNo)
        pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoJyugyoshasuNo)
        pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoJyugyoshasu2)
        pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoJyugyoshasu1)
        pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGaku2)
        pnlMiddle6.Controls.Add(Me.lblHikazeiGasKyokyugyoGaku1)
        pnlMiddle6.Controls.Add(Me.JalnorexLine112)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogaku2)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogaku3)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku5)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogakuNo)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuTotalNo)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogakuNo)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogakuNo)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHakensakiShiharaiKingakuTotalNo)
        pnlMiddle6.Controls.Add(Me.JalnorexLine61)
        pnlMiddle6.Controls.Add(Me.txtHikazeiKojogaku)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogaku4)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogaku4)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku3)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogaku3)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogaku3)
        pnlMiddle6.Controls.Add(Me.lblHikazeiJyugyoshasuNo)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogakuNo)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJyugyoshasuNo)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJyugyoshasuNo)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogakuNo)
        pnlMiddle6.Controls.Add(Me.txtHikazeiShunyukazeiJyugyoshasu)
        pnlMiddle6.Controls.Add(Me.txtHikazeiShotokukazeiJyugyoshasu)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJyugyoshasuNin)
        pnlMiddle6.Controls.Add(Me.txtHikazeiJyugyoshasu)
        pnlMiddle6.Controls.Add(Me.txtHikazeiShunyukazeiJigyogaku)
        pnlMiddle6.Controls.Add(Me.txtHikazeiShotokukazeiJigyogaku)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogakuYen)
        pnlMiddle6.Controls.Add(Me.txtRodoshaHakenKojogaku)
        pnlMiddle6.Controls.Add(Me.txtRodoshaHakenShogaku)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogakuYen)
        pnlMiddle6.Controls.Add(Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal)
        pnlMiddle6.Controls.Add(Me.txtRodoshaHakenHoshuKyuyogakuTotal)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuYen)
        pnlMiddle6.Controls.Add(Me.txtRodoshaHakenHoshuKyuyogaku)
        pnlMiddle6.Controls.Add(Me.lblHikazeiJyugyoshasu2)
        pnlMiddle6.Controls.Add(Me.lblHikazeiJyugyoshasu1)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJyugyoshasu2)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJyugyoshasu2)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJyugyoshasu1)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJyugyoshasu1)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku1)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogaku2)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogaku2)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShunyukazeiJigyogaku1)
        pnlMiddle6.Controls.Add(Me.lblHikazeiShotokukazeiJigyogaku1)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku2)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenKojogaku1)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenShogaku1)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal3)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuTotal2)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuTotal1)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogakuTotal3)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogaku1)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHakenHoshuKyuyogaku2)
        pnlMiddle6.Controls.Add(Me.lblHikazei)
        pnlMiddle6.Controls.Add(Me.lblRodoshaHaken)
        pnlMiddle6.Controls.Add(Me.JalnorexLine53)
        pnlMiddle6.Controls.Add(Me.JalnorexLine51)
        pnlMiddle6.Controls.Add(Me.JalnorexLine50)
        pnlMiddle6.Controls.Add(Me.JalnorexLine49)
        pnlMiddle6.Controls.Add(Me.JalnorexLine52)
        pnlMiddle6.Controls.Add(Me.JalnorexLine32)
        pnlMiddle6.Controls.Add(Me.JalnorexLine36)
        pnlMiddle6.Controls.Add(Me.JalnorexLine35)
        pnlMiddle6.Controls.Add(Me.JalnorexLine33)
        pnlMiddle6.Controls.Add(Me.JalnorexLine31)
        pnlMiddle6.Controls.Add(Me.JalnorexLine26)
        pnlMiddle6.Controls.Add(Me.JalnorexLine25)
        pnlMiddle6.Controls.Add(Me.JalnorexLine29)
        pnlMiddle6.Controls.Add(Me.JalnorexLine28)
        pnlMiddle6.Controls.Add(Me.JalnorexLine27)
        pnlMiddle6.Controls.Add(Me.JalnorexLine24)
        pnlMiddle6.Controls.Add(Me.JalnorexLine30)
        pnlMiddle6.Controls.Add(Me.JalnorexLine55)
        pnlMiddle6.Controls.Add(Me.lblHikazeiKojogaku2)
        Me.pnlMiddle6.Location = New System.Drawing.Point(1, 1508)
        Me.pnlMiddle6.Name = "pnlMiddle6"
        Me.pnlMiddle6.Size = New System.Drawing.Size(820, 498)
        Me.pnlMiddle6.TabIndex = 7
        lblRodoshaHakenKojogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblRodoshaHakenKojogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblRodoshaHakenKojogaku4.ForeColor = System.Drawing.SystemColors.WindowText
        lblRodoshaHakenKojogaku4.IsEllipse = True
        Me.lblRodoshaHakenKojogaku4.Location = New System.Drawing.Point(599, 126)
        Me.lblRodoshaHakenKojogaku4.Name = "lblRodoshaHakenKojogaku4"
        Me.lblRodoshaHakenKojogaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenKojogaku4.TabIndex = 2477
        Me.lblRodoshaHakenKojogaku4.TabStop = False
        lblRodoshaHakenKojogaku4.Text = "34"
        lblRodoshaHakenKojogaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblRodoshaHakenKojogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblRodoshaHakenKojogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblRodoshaHakenKojogaku3.ForeColor = System.Drawing.SystemColors.WindowText
        lblRodoshaHakenKojogaku3.IsEllipse = True
        Me.lblRodoshaHakenKojogaku3.Location = New System.Drawing.Point(558, 126)
        Me.lblRodoshaHakenKojogaku3.Name = "lblRodoshaHakenKojogaku3"
        Me.lblRodoshaHakenKojogaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenKojogaku3.TabIndex = 2476
        Me.lblRodoshaHakenKojogaku3.TabStop = False
        lblRodoshaHakenKojogaku3.Text = "34"
        lblRodoshaHakenKojogaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiGasKyokyugyoGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiGasKyokyugyoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiGasKyokyugyoGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiGasKyokyugyoGaku4.IsEllipse = True
        Me.lblHikazeiGasKyokyugyoGaku4.Location = New System.Drawing.Point(133, 403)
        Me.lblHikazeiGasKyokyugyoGaku4.Name = "lblHikazeiGasKyokyugyoGaku4"
        Me.lblHikazeiGasKyokyugyoGaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiGasKyokyugyoGaku4.TabIndex = 2475
        Me.lblHikazeiGasKyokyugyoGaku4.TabStop = False
        lblHikazeiGasKyokyugyoGaku4.Text = "46"
        lblHikazeiGasKyokyugyoGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiGasKyokyugyoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiGasKyokyugyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiGasKyokyugyoGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiGasKyokyugyoGaku3.IsEllipse = True
        Me.lblHikazeiGasKyokyugyoGaku3.Location = New System.Drawing.Point(100, 403)
        Me.lblHikazeiGasKyokyugyoGaku3.Name = "lblHikazeiGasKyokyugyoGaku3"
        Me.lblHikazeiGasKyokyugyoGaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiGasKyokyugyoGaku3.TabIndex = 2474
        Me.lblHikazeiGasKyokyugyoGaku3.TabStop = False
        lblHikazeiGasKyokyugyoGaku3.Text = "45"
        lblHikazeiGasKyokyugyoGaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiKojogaku13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiKojogaku13.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiKojogaku13.IsEllipse = True
        Me.lblHikazeiKojogaku13.Location = New System.Drawing.Point(175, 471)
        Me.lblHikazeiKojogaku13.Name = "lblHikazeiKojogaku13"
        Me.lblHikazeiKojogaku13.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku13.TabIndex = 2473
        Me.lblHikazeiKojogaku13.TabStop = False
        lblHikazeiKojogaku13.Text = "41"
        lblHikazeiKojogaku13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiKojogaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiKojogaku12.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiKojogaku12.IsEllipse = True
        Me.lblHikazeiKojogaku12.Location = New System.Drawing.Point(141, 471)
        Me.lblHikazeiKojogaku12.Name = "lblHikazeiKojogaku12"
        Me.lblHikazeiKojogaku12.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku12.TabIndex = 2472
        Me.lblHikazeiKojogaku12.TabStop = False
        lblHikazeiKojogaku12.Text = "38"
        lblHikazeiKojogaku12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiKojogaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiKojogaku11.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiKojogaku11.IsEllipse = True
        Me.lblHikazeiKojogaku11.Location = New System.Drawing.Point(50, 471)
        Me.lblHikazeiKojogaku11.Name = "lblHikazeiKojogaku11"
        Me.lblHikazeiKojogaku11.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku11.TabIndex = 2471
        Me.lblHikazeiKojogaku11.TabStop = False
        lblHikazeiKojogaku11.Text = "41"
        lblHikazeiKojogaku11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiKojogaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiKojogaku9.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiKojogaku9.IsEllipse = True
        Me.lblHikazeiKojogaku9.Location = New System.Drawing.Point(154, 454)
        Me.lblHikazeiKojogaku9.Name = "lblHikazeiKojogaku9"
        Me.lblHikazeiKojogaku9.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku9.TabIndex = 2470
        Me.lblHikazeiKojogaku9.TabStop = False
        lblHikazeiKojogaku9.Text = "40"
        lblHikazeiKojogaku9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiKojogaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiKojogaku8.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiKojogaku8.IsEllipse = True
        Me.lblHikazeiKojogaku8.Location = New System.Drawing.Point(122, 454)
        Me.lblHikazeiKojogaku8.Name = "lblHikazeiKojogaku8"
        Me.lblHikazeiKojogaku8.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku8.TabIndex = 2469
        Me.lblHikazeiKojogaku8.TabStop = False
        lblHikazeiKojogaku8.Text = "38"
        lblHikazeiKojogaku8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiKojogaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiKojogaku7.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiKojogaku7.IsEllipse = True
        Me.lblHikazeiKojogaku7.Location = New System.Drawing.Point(50, 454)
        Me.lblHikazeiKojogaku7.Name = "lblHikazeiKojogaku7"
        Me.lblHikazeiKojogaku7.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku7.TabIndex = 2468
        Me.lblHikazeiKojogaku7.TabStop = False
        lblHikazeiKojogaku7.Text = "40"
        lblHikazeiKojogaku7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiKojogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiKojogaku5.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiKojogaku5.IsEllipse = True
        Me.lblHikazeiKojogaku5.Location = New System.Drawing.Point(193, 437)
        Me.lblHikazeiKojogaku5.Name = "lblHikazeiKojogaku5"
        Me.lblHikazeiKojogaku5.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku5.TabIndex = 2467
        Me.lblHikazeiKojogaku5.TabStop = False
        lblHikazeiKojogaku5.Text = "39"
        lblHikazeiKojogaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiKojogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiKojogaku4.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiKojogaku4.IsEllipse = True
        Me.lblHikazeiKojogaku4.Location = New System.Drawing.Point(164, 437)
        Me.lblHikazeiKojogaku4.Name = "lblHikazeiKojogaku4"
        Me.lblHikazeiKojogaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiKojogaku4.TabIndex = 2466
        Me.lblHikazeiKojogaku4.TabStop = False
        lblHikazeiKojogaku4.Text = "38"
        lblHikazeiKojogaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance6.TextVAlignAsString = "Middle"
        lblHikazeiKojogaku10.Appearance = Appearance6
        lblHikazeiKojogaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHikazeiKojogaku10.JustifyFull = True
        Me.lblHikazeiKojogaku10.Location = New System.Drawing.Point(13, 471)
        Me.lblHikazeiKojogaku10.Name = "lblHikazeiKojogaku10"
        Me.lblHikazeiKojogaku10.Size = New System.Drawing.Size(212, 16)
        Me.lblHikazeiKojogaku10.TabIndex = 2465
        lblHikazeiKojogaku10.Text = "⑭×   ／⑪又は   ×   ／⑪"
        Appearance7.TextVAlignAsString = "Middle"
        lblHikazeiKojogaku6.Appearance = Appearance7
        lblHikazeiKojogaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiKojogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHikazeiKojogaku6.JustifyFull = True
        Me.lblHikazeiKojogaku6.Location = New System.Drawing.Point(13, 454)
        Me.lblHikazeiKojogaku6.Name = "lblHikazeiKojogaku6"
        Me.lblHikazeiKojogaku6.Size = New System.Drawing.Size(212, 16)
        Me.lblHikazeiKojogaku6.TabIndex = 2464
        lblHikazeiKojogaku6.Text = "⑭×  ／⑪、  ×  ／⑪、"
        lblRodoshaHakenHoshuKyuyogakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblRodoshaHakenHoshuKyuyogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblRodoshaHakenHoshuKyuyogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblRodoshaHakenHoshuKyuyogakuNo.IsEllipse = True
        Me.lblRodoshaHakenHoshuKyuyogakuNo.Location = New System.Drawing.Point(253, 54)
        Me.lblRodoshaHakenHoshuKyuyogakuNo.Name = "lblRodoshaHakenHoshuKyuyogakuNo"
        Me.lblRodoshaHakenHoshuKyuyogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblRodoshaHakenHoshuKyuyogakuNo.TabIndex = 2461
        Me.lblRodoshaHakenHoshuKyuyogakuNo.TabStop = False
        lblRodoshaHakenHoshuKyuyogakuNo.Text = "34"
        lblRodoshaHakenHoshuKyuyogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiGasKyokyugyoGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiGasKyokyugyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiGasKyokyugyoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiGasKyokyugyoGakuNo.IsEllipse = True
        Me.lblHikazeiGasKyokyugyoGakuNo.Location = New System.Drawing.Point(253, 393)
        Me.lblHikazeiGasKyokyugyoGakuNo.Name = "lblHikazeiGasKyokyugyoGakuNo"
        Me.lblHikazeiGasKyokyugyoGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiGasKyokyugyoGakuNo.TabIndex = 2460
        Me.lblHikazeiGasKyokyugyoGakuNo.TabStop = False
        lblHikazeiGasKyokyugyoGakuNo.Text = "41"
        lblHikazeiGasKyokyugyoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblHikazeiGasKyokyugyoJyugyoshasuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiGasKyokyugyoJyugyoshasuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        lblHikazeiGasKyokyugyoJyugyoshasuNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblHikazeiGasKyokyugyoJyugyoshasuNo.IsEllipse = True
        Me.lblHikazeiGasKyokyugyoJyugyoshasuNo.Location = New System.Drawing.Point(663, 393)
        Me.lblHikazeiGasKyokyugyoJyugyoshasuNo.Name = "lblHikazeiGasKyokyugyoJyugyoshasuNo"
        Me.lblHikazeiGasKyokyugyoJyugyoshasuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikazeiGasKyokyugyoJyugyoshasuNo.TabIndex = 2459
        Me.lblHikazeiGasKyokyugyoJyugyoshasuNo.TabStop = False
        lblHikazeiGasKyokyugyoJyugyoshasuNo.Text = "45"
        lblHikazeiGasKyokyugyoJyugyoshasuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance8.TextVAlignAsString = "Middle"
        lblHikazeiGasKyokyugyoJyugyoshasu2.Appearance = Appearance8
        lblHikazeiGasKyokyugyoJyugyoshasu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiGasKyokyugyoJyugyoshasu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHikazeiGasKyokyugyoJyugyoshasu2.JustifyFull = True
        Me.lblHikazeiGasKyokyugyoJyugyoshasu2.Location = New System.Drawing.Point(411, 403)
        Me.lblHikazeiGasKyokyugyoJyugyoshasu2.Name = "lblHikazeiGasKyokyugyoJyugyoshasu2"
        Me.lblHikazeiGasKyokyugyoJyugyoshasu2.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiGasKyokyugyoJyugyoshasu2.TabIndex = 2458
        lblHikazeiGasKyokyugyoJyugyoshasu2.Text = "に係る期末の従業者数"
        Appearance9.TextVAlignAsString = "Middle"
        lblHikazeiGasKyokyugyoJyugyoshasu1.Appearance = Appearance9
        lblHikazeiGasKyokyugyoJyugyoshasu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiGasKyokyugyoJyugyoshasu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHikazeiGasKyokyugyoJyugyoshasu1.JustifyFull = True
        lblHikazeiGasKyokyugyoJyugyoshasu1.JustifyPaddingLeft = 1
        lblHikazeiGasKyokyugyoJyugyoshasu1.JustifyPaddingRight = 1
        Me.lblHikazeiGasKyokyugyoJyugyoshasu1.Location = New System.Drawing.Point(411, 383)
        Me.lblHikazeiGasKyokyugyoJyugyoshasu1.Name = "lblHikazeiGasKyokyugyoJyugyoshasu1"
        Me.lblHikazeiGasKyokyugyoJyugyoshasu1.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiGasKyokyugyoJyugyoshasu1.TabIndex = 2457
        lblHikazeiGasKyokyugyoJyugyoshasu1.Text = "国内における特定ガス供給業"
        Appearance10.TextVAlignAsString = "Middle"
        lblHikazeiGasKyokyugyoGaku2.Appearance = Appearance10
        lblHikazeiGasKyokyugyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHikazeiGasKyokyugyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiGasKyokyugyoGaku2.Location = New System.Drawing.Point(2, 403)
        Me.lblHikazeiGasKyokyugyoGaku2.Name = "lblHikazeiGasKyokyugyoGaku2"
        Me.lblHikazeiGasKyokyugyoGaku2.Size = New System.Drawing.Size(146, 16)
        Me.lblHikazeiGasKyokyugyoGaku2.TabIndex = 2456
        lblHikazeiGasKyokyugyoGaku2.Text = "係る額又は⑪×   ／"
        Appearance11.TextVAlignAsString = "Middle"
        lblHikazeiGasKyokyugyoGaku1.Appearance = Appearance11

    End Sub

#End Region

End Class
