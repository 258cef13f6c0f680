Imports Infragistics.Win

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblSozeiJoyakuKoujogakuNo
        '
        Me.lblSozeiJoyakuKoujogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiJoyakuKoujogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSozeiJoyakuKoujogakuNo.IsEllipse = True
        Me.lblSozeiJoyakuKoujogakuNo.Location = New System.Drawing.Point(364, 1243)
        Me.lblSozeiJoyakuKoujogakuNo.Name = "lblSozeiJoyakuKoujogakuNo"
        Me.lblSozeiJoyakuKoujogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblSozeiJoyakuKoujogakuNo.TabIndex = 2454
        Me.lblSozeiJoyakuKoujogakuNo.TabStop = False
        Me.lblSozeiJoyakuKoujogakuNo.Text = "59"
        Me.lblSozeiJoyakuKoujogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblToukiChihohoujinNo
        '
        Me.lblToukiChihohoujinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiChihohoujinNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblToukiChihohoujinNo.IsEllipse = True
        Me.lblToukiChihohoujinNo.Location = New System.Drawing.Point(112, 1243)
        Me.lblToukiChihohoujinNo.Name = "lblToukiChihohoujinNo"
        Me.lblToukiChihohoujinNo.Size = New System.Drawing.Size(20, 20)
        Me.lblToukiChihohoujinNo.TabIndex = 2453
        Me.lblToukiChihohoujinNo.TabStop = False
        Me.lblToukiChihohoujinNo.Text = "58"
        Me.lblToukiChihohoujinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKasoukeiriKojogakuNo
        '
        Me.lblKasoukeiriKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoukeiriKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKasoukeiriKojogakuNo.IsEllipse = True
        Me.lblKasoukeiriKojogakuNo.Location = New System.Drawing.Point(112, 1209)
        Me.lblKasoukeiriKojogakuNo.Name = "lblKasoukeiriKojogakuNo"
        Me.lblKasoukeiriKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKasoukeiriKojogakuNo.TabIndex = 2452
        Me.lblKasoukeiriKojogakuNo.TabStop = False
        Me.lblKasoukeiriKojogakuNo.Text = "56"
        Me.lblKasoukeiriKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiCalc3
        '
        Me.lblSashihikiCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiCalc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiCalc3.IsEllipse = True
        Me.lblSashihikiCalc3.Location = New System.Drawing.Point(56, 1319)
        Me.lblSashihikiCalc3.Name = "lblSashihikiCalc3"
        Me.lblSashihikiCalc3.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiCalc3.TabIndex = 2451
        Me.lblSashihikiCalc3.TabStop = False
        Me.lblSashihikiCalc3.Text = "61"
        Me.lblSashihikiCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiCalc2
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblSashihikiCalc2.Appearance = Appearance17
        Me.lblSashihikiCalc2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiCalc2.BorderStyleInner = UIElementBorderStyle.None
        Me.lblSashihikiCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiCalc2.Location = New System.Drawing.Point(44, 1319)
        Me.lblSashihikiCalc2.Name = "lblSashihikiCalc2"
        Me.lblSashihikiCalc2.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihikiCalc2.TabIndex = 2450
        Me.lblSashihikiCalc2.Text = "－"
        '
        'lblSashihikiCalc1
        '
        Me.lblSashihikiCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiCalc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiCalc1.IsEllipse = True
        Me.lblSashihikiCalc1.Location = New System.Drawing.Point(32, 1319)
        Me.lblSashihikiCalc1.Name = "lblSashihikiCalc1"
        Me.lblSashihikiCalc1.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiCalc1.TabIndex = 2449
        Me.lblSashihikiCalc1.TabStop = False
        Me.lblSashihikiCalc1.Text = "60"
        Me.lblSashihikiCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihiki
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblSashihiki.Appearance = Appearance60
        Me.lblSashihiki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihiki.BorderStyleInner = UIElementBorderStyle.None
        Me.lblSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihiki.JustifyFull = True
        Me.lblSashihiki.Location = New System.Drawing.Point(22, 1307)
        Me.lblSashihiki.Name = "lblSashihiki"
        Me.lblSashihiki.Size = New System.Drawing.Size(58, 12)
        Me.lblSashihiki.TabIndex = 2448
        Me.lblSashihiki.Text = "差　引"
        '
        'lblKingaku63Calc62
        '
        Me.lblKingaku63Calc62.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKingaku63Calc62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku63Calc62.IsEllipse = True
        Me.lblKingaku63Calc62.Location = New System.Drawing.Point(255, 1280)
        Me.lblKingaku63Calc62.Name = "lblKingaku63Calc62"
        Me.lblKingaku63Calc62.Size = New System.Drawing.Size(16, 16)
        Me.lblKingaku63Calc62.TabIndex = 2447
        Me.lblKingaku63Calc62.TabStop = False
        Me.lblKingaku63Calc62.Text = "60"
        Me.lblKingaku63Calc62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMikomiNofuGaku
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblMikomiNofuGaku.Appearance = Appearance66
        Me.lblMikomiNofuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMikomiNofuGaku.BorderStyleInner = UIElementBorderStyle.None
        Me.lblMikomiNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblMikomiNofuGaku.Location = New System.Drawing.Point(274, 1279)
        Me.lblMikomiNofuGaku.Name = "lblMikomiNofuGaku"
        Me.lblMikomiNofuGaku.Size = New System.Drawing.Size(84, 16)
        Me.lblMikomiNofuGaku.TabIndex = 2446
        Me.lblMikomiNofuGaku.Text = "のうち見込納付額"
        '
        'lblNofusubekiTokubetsuzeigakuCalc7
        '
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofusubekiTokubetsuzeigakuCalc7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofusubekiTokubetsuzeigakuCalc7.IsEllipse = True
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Location = New System.Drawing.Point(93, 1290)
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Name = "lblNofusubekiTokubetsuzeigakuCalc7"
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Size = New System.Drawing.Size(12, 12)
        Me.lblNofusubekiTokubetsuzeigakuCalc7.TabIndex = 2445
        Me.lblNofusubekiTokubetsuzeigakuCalc7.TabStop = False
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Text = "59"
        Me.lblNofusubekiTokubetsuzeigakuCalc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofusubekiTokubetsuzeigakuCalc5
        '
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofusubekiTokubetsuzeigakuCalc5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofusubekiTokubetsuzeigakuCalc5.IsEllipse = True
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Location = New System.Drawing.Point(72, 1290)
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Name = "lblNofusubekiTokubetsuzeigakuCalc5"
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Size = New System.Drawing.Size(12, 12)
        Me.lblNofusubekiTokubetsuzeigakuCalc5.TabIndex = 2444
        Me.lblNofusubekiTokubetsuzeigakuCalc5.TabStop = False
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Text = "58"
        Me.lblNofusubekiTokubetsuzeigakuCalc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofusubekiTokubetsuzeigakuCalc6
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Appearance = Appearance65
        Me.lblNofusubekiTokubetsuzeigakuCalc6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigakuCalc6.BorderStyleInner = UIElementBorderStyle.None
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Font = New System.Drawing.Font("ＭＳ ゴシック", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Location = New System.Drawing.Point(86, 1292)
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Name = "lblNofusubekiTokubetsuzeigakuCalc6"
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Size = New System.Drawing.Size(4, 10)
        Me.lblNofusubekiTokubetsuzeigakuCalc6.TabIndex = 2443
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Text = "－"
        '
        'lblNofusubekiTokubetsuzeigakuCalc3
        '
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofusubekiTokubetsuzeigakuCalc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofusubekiTokubetsuzeigakuCalc3.IsEllipse = True
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Location = New System.Drawing.Point(52, 1290)
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Name = "lblNofusubekiTokubetsuzeigakuCalc3"
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Size = New System.Drawing.Size(12, 12)
        Me.lblNofusubekiTokubetsuzeigakuCalc3.TabIndex = 2440
        Me.lblNofusubekiTokubetsuzeigakuCalc3.TabStop = False
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Text = "57"
        Me.lblNofusubekiTokubetsuzeigakuCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblToukiChihohoujin
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin.Appearance = Appearance29
        Me.lblToukiChihohoujin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblToukiChihohoujin.JustifyFull = True
        Me.lblToukiChihohoujin.Location = New System.Drawing.Point(4, 1247)
        Me.lblToukiChihohoujin.Name = "lblToukiChihohoujin"
        Me.lblToukiChihohoujin.Size = New System.Drawing.Size(104, 12)
        Me.lblToukiChihohoujin.TabIndex = 2437
        Me.lblToukiChihohoujin.Text = "既に納付の確定した"
        '
        'lblSozeiJoyakuKoujogaku
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblSozeiJoyakuKoujogaku.Appearance = Appearance30
        Me.lblSozeiJoyakuKoujogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJoyakuKoujogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSozeiJoyakuKoujogaku.JustifyFull = True
        Me.lblSozeiJoyakuKoujogaku.Location = New System.Drawing.Point(254, 1240)
        Me.lblSozeiJoyakuKoujogaku.Name = "lblSozeiJoyakuKoujogaku"
        Me.lblSozeiJoyakuKoujogaku.Size = New System.Drawing.Size(104, 14)
        Me.lblSozeiJoyakuKoujogaku.TabIndex = 2436
        Me.lblSozeiJoyakuKoujogaku.Text = "租税条約の実施に係る"
        '
        'lblKasoukeiriKojogaku
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKasoukeiriKojogaku.Appearance = Appearance31
        Me.lblKasoukeiriKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasoukeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKasoukeiriKojogaku.JustifyFull = True
        Me.lblKasoukeiriKojogaku.Location = New System.Drawing.Point(4, 1205)
        Me.lblKasoukeiriKojogaku.Name = "lblKasoukeiriKojogaku"
        Me.lblKasoukeiriKojogaku.Size = New System.Drawing.Size(104, 14)
        Me.lblKasoukeiriKojogaku.TabIndex = 2435
        Me.lblKasoukeiriKojogaku.Text = "仮装経理に基づく特別"
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine89.Location = New System.Drawing.Point(136, 1201)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(1, 135)
        Me.JalnorexLine89.TabIndex = 2433
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine83.Location = New System.Drawing.Point(108, 1201)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 135)
        Me.JalnorexLine83.TabIndex = 2432
        Me.JalnorexLine83.TabStop = False
        '
        'lblSashihikiTokubetsuZeiGakuNo
        '
        Me.lblSashihikiTokubetsuZeiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokubetsuZeiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiTokubetsuZeiGakuNo.IsEllipse = True
        Me.lblSashihikiTokubetsuZeiGakuNo.Location = New System.Drawing.Point(364, 1209)
        Me.lblSashihikiTokubetsuZeiGakuNo.Name = "lblSashihikiTokubetsuZeiGakuNo"
        Me.lblSashihikiTokubetsuZeiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblSashihikiTokubetsuZeiGakuNo.TabIndex = 2430
        Me.lblSashihikiTokubetsuZeiGakuNo.TabStop = False
        Me.lblSashihikiTokubetsuZeiGakuNo.Text = "57"
        Me.lblSashihikiTokubetsuZeiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihohoujinNo
        '
        Me.lblTotalChihohoujinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohoujinNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihohoujinNo.IsEllipse = True
        Me.lblTotalChihohoujinNo.Location = New System.Drawing.Point(364, 1176)
        Me.lblTotalChihohoujinNo.Name = "lblTotalChihohoujinNo"
        Me.lblTotalChihohoujinNo.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihohoujinNo.TabIndex = 2430
        Me.lblTotalChihohoujinNo.TabStop = False
        Me.lblTotalChihohoujinNo.Text = "55"
        Me.lblTotalChihohoujinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtShunyuwariZeiritsu
        '
        Me.txtShunyuwariZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtShunyuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShunyuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "", "")
        Me.txtShunyuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "", "", "", "")
        Me.txtShunyuwariZeiritsu.Location = New System.Drawing.Point(322, 1143)
        Me.txtShunyuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtShunyuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeiritsu.Name = "txtShunyuwariZeiritsu"
        Me.txtShunyuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShunyuwariZeiritsu.Size = New System.Drawing.Size(43, 20)
        Me.txtShunyuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.Direction), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeiritsu.TabIndex = 60
        Me.txtShunyuwariZeiritsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShunyuwariZeiritsu.Value = Nothing
        '
        'lblShunyuwariNo
        '
        Me.lblShunyuwariNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuwariNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShunyuwariNo.IsEllipse = True
        Me.lblShunyuwariNo.Location = New System.Drawing.Point(160, 1143)
        Me.lblShunyuwariNo.Name = "lblShunyuwariNo"
        Me.lblShunyuwariNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShunyuwariNo.TabIndex = 2426
        Me.lblShunyuwariNo.TabStop = False
        Me.lblShunyuwariNo.Text = "54"
        Me.lblShunyuwariNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuwariNo
        '
        Me.lblShotokuwariNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuwariNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuwariNo.IsEllipse = True
        Me.lblShotokuwariNo.Location = New System.Drawing.Point(160, 1113)
        Me.lblShotokuwariNo.Name = "lblShotokuwariNo"
        Me.lblShotokuwariNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuwariNo.TabIndex = 2424
        Me.lblShotokuwariNo.TabStop = False
        Me.lblShotokuwariNo.Text = "53"
        Me.lblShotokuwariNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShunyuwariChihoSpecialZei
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblShunyuwariChihoSpecialZei.Appearance = Appearance28
        Me.lblShunyuwariChihoSpecialZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuwariChihoSpecialZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuwariChihoSpecialZei.JustifyFull = True
        Me.lblShunyuwariChihoSpecialZei.Location = New System.Drawing.Point(3, 1139)
        Me.lblShunyuwariChihoSpecialZei.Name = "lblShunyuwariChihoSpecialZei"
        Me.lblShunyuwariChihoSpecialZei.Size = New System.Drawing.Size(151, 17)
        Me.lblShunyuwariChihoSpecialZei.TabIndex = 2422
        Me.lblShunyuwariChihoSpecialZei.Text = "収入割に係る"
        '
        'lblShotokuwari
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblShotokuwari.Appearance = Appearance27
        Me.lblShotokuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuwari.JustifyFull = True
        Me.lblShotokuwari.Location = New System.Drawing.Point(3, 1107)
        Me.lblShotokuwari.Name = "lblShotokuwari"
        Me.lblShotokuwari.Size = New System.Drawing.Size(151, 17)
        Me.lblShotokuwari.TabIndex = 2421
        Me.lblShotokuwari.Text = "所得割に係る"
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDoubleLine
        Me.JalnorexLine136.LineWidth = 2
        Me.JalnorexLine136.Location = New System.Drawing.Point(0, 1664)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine136.TabIndex = 2013
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalTransparentLine
        Me.JalnorexLine129.Location = New System.Drawing.Point(1, 1577)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(504, 3)
        Me.JalnorexLine129.TabIndex = 2013
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalTransparentLine
        Me.JalnorexLine125.Location = New System.Drawing.Point(1, 1547)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(504, 3)
        Me.JalnorexLine125.TabIndex = 1991
        Me.JalnorexLine125.TabStop = False
        '
        'lblTotalChihohoujinCalc1
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblTotalChihohoujinCalc1.Appearance = Appearance68
        Me.lblTotalChihohoujinCalc1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohoujinCalc1.BorderStyleInner = UIElementBorderStyle.None
        Me.lblTotalChihohoujinCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohoujinCalc1.Location = New System.Drawing.Point(166, 1177)
        Me.lblTotalChihohoujinCalc1.Name = "lblTotalChihohoujinCalc1"
        Me.lblTotalChihohoujinCalc1.Size = New System.Drawing.Size(12, 18)
        Me.lblTotalChihohoujinCalc1.TabIndex = 2413
        Me.lblTotalChihohoujinCalc1.Text = "＋"
        '
        'lblKingaku58Calc57
        '
        Me.lblKingaku58Calc57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku58Calc57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku58Calc57.IsEllipse = True
        Me.lblKingaku58Calc57.Location = New System.Drawing.Point(180, 1176)
        Me.lblKingaku58Calc57.Name = "lblKingaku58Calc57"
        Me.lblKingaku58Calc57.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku58Calc57.TabIndex = 2412
        Me.lblKingaku58Calc57.TabStop = False
        Me.lblKingaku58Calc57.Text = "54"
        Me.lblKingaku58Calc57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku58Calc56
        '
        Me.lblKingaku58Calc56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku58Calc56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku58Calc56.IsEllipse = True
        Me.lblKingaku58Calc56.Location = New System.Drawing.Point(144, 1176)
        Me.lblKingaku58Calc56.Name = "lblKingaku58Calc56"
        Me.lblKingaku58Calc56.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku58Calc56.TabIndex = 2411
        Me.lblKingaku58Calc56.TabStop = False
        Me.lblKingaku58Calc56.Text = "53"
        Me.lblKingaku58Calc56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihohoujin
        '
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblTotalChihohoujin.Appearance = Appearance69
        Me.lblTotalChihohoujin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohoujin.BorderStyleInner = UIElementBorderStyle.None
        Me.lblTotalChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohoujin.Location = New System.Drawing.Point(4, 1173)
        Me.lblTotalChihohoujin.Name = "lblTotalChihohoujin"
        Me.lblTotalChihohoujin.Size = New System.Drawing.Size(352, 26)
        Me.lblTotalChihohoujin.TabIndex = 2410
        Me.lblTotalChihohoujin.Text = "合計特別法人事業税額（　　　　　）"
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine72.Location = New System.Drawing.Point(156, 1105)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(1, 65)
        Me.JalnorexLine72.TabIndex = 2409
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine71.Location = New System.Drawing.Point(251, 817)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 257)
        Me.JalnorexLine71.TabIndex = 2408
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine70.Location = New System.Drawing.Point(136, 817)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 257)
        Me.JalnorexLine70.TabIndex = 2407
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine69.Location = New System.Drawing.Point(108, 945)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 129)
        Me.JalnorexLine69.TabIndex = 2406
        Me.JalnorexLine69.TabStop = False
        '
        'txtShotokuwariZeiritsu
        '
        Me.txtShotokuwariZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShotokuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "", "")
        Me.txtShotokuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "", "", "", "")
        Me.txtShotokuwariZeiritsu.Location = New System.Drawing.Point(322, 1111)
        Me.txtShotokuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtShotokuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeiritsu.Name = "txtShotokuwariZeiritsu"
        Me.txtShotokuwariZeiritsu.ReadOnly = True
        Me.txtShotokuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuwariZeiritsu.Size = New System.Drawing.Size(43, 20)
        Me.txtShotokuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.Direction), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeiritsu.TabIndex = 59
        Me.txtShotokuwariZeiritsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShotokuwariZeiritsu.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine68.Location = New System.Drawing.Point(300, 1073)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 97)
        Me.JalnorexLine68.TabIndex = 2404
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine67.Location = New System.Drawing.Point(184, 1073)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 97)
        Me.JalnorexLine67.TabIndex = 2403
        Me.JalnorexLine67.TabStop = False
        '
        'lblZeigaku2
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblZeigaku2.Appearance = Appearance81
        Me.lblZeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku2.BorderStyleInner = UIElementBorderStyle.None
        Me.lblZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku2.JustifyFull = True
        Me.lblZeigaku2.Location = New System.Drawing.Point(389, 1084)
        Me.lblZeigaku2.Name = "lblZeigaku2"
        Me.lblZeigaku2.Size = New System.Drawing.Size(113, 14)
        Me.lblZeigaku2.TabIndex = 2402
        Me.lblZeigaku2.Text = "　税額　"
        '
        'lblZeiritsu2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblZeiritsu2.Appearance = Appearance18
        Me.lblZeiritsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu2.BorderStyleInner = UIElementBorderStyle.None
        Me.lblZeiritsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu2.Location = New System.Drawing.Point(304, 1084)
        Me.lblZeiritsu2.Name = "lblZeiritsu2"
        Me.lblZeiritsu2.Size = New System.Drawing.Size(82, 14)
        Me.lblZeiritsu2.TabIndex = 2401
        Me.lblZeiritsu2.Text = "税率( /100)"
        '
        'lblKazeiHyojun2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun2.Appearance = Appearance4
        Me.lblKazeiHyojun2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHyojun2.BorderStyleInner = UIElementBorderStyle.None
        Me.lblKazeiHyojun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun2.JustifyFull = True
        Me.lblKazeiHyojun2.Location = New System.Drawing.Point(184, 1084)
        Me.lblKazeiHyojun2.Name = "lblKazeiHyojun2"
        Me.lblKazeiHyojun2.Size = New System.Drawing.Size(116, 14)
        Me.lblKazeiHyojun2.TabIndex = 2400
        Me.lblKazeiHyojun2.Text = "　課税標準　"
        '
        'lblTekiyo2
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblTekiyo2.Appearance = Appearance38
        Me.lblTekiyo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo2.BorderStyleInner = UIElementBorderStyle.None
        Me.lblTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo2.JustifyFull = True
        Me.lblTekiyo2.Location = New System.Drawing.Point(4, 1084)
        Me.lblTekiyo2.Name = "lblTekiyo2"
        Me.lblTekiyo2.Size = New System.Drawing.Size(176, 14)
        Me.lblTekiyo2.TabIndex = 2399
        Me.lblTekiyo2.Text = "　　摘要　　"
        '
        'txtKakuteiDate
        '
        Me.txtKakuteiDate.ButtonWidth = 10
        Me.txtKakuteiDate.Day = 0
        Me.txtKakuteiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtKakuteiDate.Era = "令和"
        Me.txtKakuteiDate.EraNumber = 5
        Me.txtKakuteiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtKakuteiDate.EraSetting = True
        Me.txtKakuteiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiDate.Location = New System.Drawing.Point(712, 1343)
        Me.txtKakuteiDate.Month = 0
        Me.txtKakuteiDate.Name = "txtKakuteiDate"
        Me.txtKakuteiDate.Size = New System.Drawing.Size(108, 21)
        Me.txtKakuteiDate.TabIndex = 67
        Me.txtKakuteiDate.Value = New Date(CType(0, Long))
        Me.txtKakuteiDate.Year = 0
        '
        'txtHeadZeiJimusho
        '
        Me.txtHeadZeiJimusho.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZeiJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZeiJimusho.HighlightText = True
        Me.txtHeadZeiJimusho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadZeiJimusho.Location = New System.Drawing.Point(8, 78)
        Me.txtHeadZeiJimusho.MaxLength = 30
        Me.txtHeadZeiJimusho.Name = "txtHeadZeiJimusho"
        Me.txtHeadZeiJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadZeiJimusho.Size = New System.Drawing.Size(200, 20)
        Me.txtHeadZeiJimusho.TabIndex = 3
        Me.txtHeadZeiJimusho.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'pnlKoban42New
        '
        Me.pnlKoban42New.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKoban42New.Controls.Add(Me.lblKingaku42New)

    End Sub

End Class
