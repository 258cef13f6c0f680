Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06x05x06x03_Old
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Designer で作成された領域
    ''' </summary>
    ''' <remarks>
    ''' 通常は変更しないでください。
    ''' </remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblRodoshaHakenHoshuKyuyogaku2
        '
        Me.lblRodoshaHakenHoshuKyuyogaku2.Location = New System.Drawing.Point(138, 63)
        Me.lblRodoshaHakenHoshuKyuyogaku2.Name = "lblRodoshaHakenHoshuKyuyogaku2"
        Me.lblRodoshaHakenHoshuKyuyogaku2.Size = New System.Drawing.Size(107, 16)
        Me.lblRodoshaHakenHoshuKyuyogaku2.TabIndex = 2298
        Me.lblRodoshaHakenHoshuKyuyogaku2.Text = "別表５の３⑫"
        '
        'lblHikazei
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblHikazei.Appearance = Appearance20
        Me.lblHikazei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazei.JustifyFull = True
        Me.lblHikazei.JustifyPaddingLeft = 10
        Me.lblHikazei.JustifyPaddingRight = 10
        Me.lblHikazei.Location = New System.Drawing.Point(2, 218)
        Me.lblHikazei.Name = "lblHikazei"
        Me.lblHikazei.Size = New System.Drawing.Size(816, 26)
        Me.lblHikazei.TabIndex = 2276
        Me.lblHikazei.Text = "事業税を課されない事業等、所得等課税事業、収入金額等課税事業及び特定ガス供給業の" &
    "うち2以上の事業を併せて行う法人の計算"
        '
        'lblRodoshaHaken
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblRodoshaHaken.Appearance = Appearance21
        Me.lblRodoshaHaken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHaken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHaken.JustifyFull = True
        Me.lblRodoshaHaken.Location = New System.Drawing.Point(110, 2)
        Me.lblRodoshaHaken.Name = "lblRodoshaHaken"
        Me.lblRodoshaHaken.Size = New System.Drawing.Size(601, 27)
        Me.lblRodoshaHaken.TabIndex = 2275
        Me.lblRodoshaHaken.Text = "労働者派遣等をした法人の計算"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.Location = New System.Drawing.Point(270, 246)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine53.TabIndex = 2273
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(680, 246)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine51.TabIndex = 2271
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(680, 30)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 124)
        Me.JalnorexLine50.TabIndex = 2270
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(270, 30)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 186)
        Me.JalnorexLine49.TabIndex = 2269
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine52.TabIndex = 2169
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 308)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine32.TabIndex = 2169
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.Location = New System.Drawing.Point(658, 246)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine36.TabIndex = 2172
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(410, 246)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine35.TabIndex = 2171
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(248, 246)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine33.TabIndex = 2170
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine31.Location = New System.Drawing.Point(1, 246)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine31.TabIndex = 2167
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 154)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine26.TabIndex = 2141
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 92)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine25.TabIndex = 2140
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(658, 30)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 124)
        Me.JalnorexLine29.TabIndex = 2146
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(410, 30)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 186)
        Me.JalnorexLine28.TabIndex = 2145
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(248, 30)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 186)
        Me.JalnorexLine27.TabIndex = 2142
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine24.Location = New System.Drawing.Point(1, 30)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine24.TabIndex = 2139
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 216)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine30.TabIndex = 2159
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.CtlDropDown
        Me.JalnorexLine55.Location = New System.Drawing.Point(407, 155)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(412, 61)
        Me.JalnorexLine55.TabIndex = 2263
        Me.JalnorexLine55.TabStop = False
        Me.JalnorexLine55.Text = "\"
        '
        'lblHikazeiKojogaku2
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblHikazeiKojogaku2.Appearance = Appearance22
        Me.lblHikazeiKojogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiKojogaku2.JustifyFull = True
        Me.lblHikazeiKojogaku2.Location = New System.Drawing.Point(76, 437)
        Me.lblHikazeiKojogaku2.Name = "lblHikazeiKojogaku2"
        Me.lblHikazeiKojogaku2.Size = New System.Drawing.Size(181, 16)
        Me.lblHikazeiKojogaku2.TabIndex = 2463
        Me.lblHikazeiKojogaku2.Text = "⑭×    ／⑪、  ×    ／⑪、"
        '
        'pnlMiddle1
        '
        Me.pnlMiddle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoGaku3)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3)
        Me.pnlMiddle1.Controls.Add(Me.txtKeizokuKoyoshaKyuyoGaku)
        Me.pnlMiddle1.Controls.Add(Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoGaku2)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoGaku1)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyosha)
        Me.pnlMiddle1.Controls.Add(Me.JalnorexLine23)
        Me.pnlMiddle1.Controls.Add(Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2)
        Me.pnlMiddle1.Controls.Add(Me.JalnorexLine10)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo)
        Me.pnlMiddle1.Controls.Add(Me.JalnorexLine9)
        Me.pnlMiddle1.Controls.Add(Me.JalnorexLine2)
        Me.pnlMiddle1.Controls.Add(Me.JalnorexLine7)
        Me.pnlMiddle1.Controls.Add(Me.JalnorexLine12)
        Me.pnlMiddle1.Controls.Add(Me.txtKeizokuKoyoshaHikakkuKyuyoGaku)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoGakuYen)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaHikakkuKyuyoGakuNo)
        Me.pnlMiddle1.Controls.Add(Me.lblKeizokuKoyoshaKyuyoGakuNo)
        Me.pnlMiddle1.Controls.Add(Me.JalnorexLine13)
        Me.pnlMiddle1.Controls.Add(Me.JalnorexLine8)
        Me.pnlMiddle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMiddle1.Location = New System.Drawing.Point(1, 79)
        Me.pnlMiddle1.Name = "pnlMiddle1"
        Me.pnlMiddle1.Size = New System.Drawing.Size(820, 154)
        Me.pnlMiddle1.TabIndex = 2
        Me.pnlMiddle1.TabStop = True
        '
        'lblKeizokuKoyoshaKyuyoGaku3
        '
        Me.lblKeizokuKoyoshaKyuyoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaKyuyoGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaKyuyoGaku3.IsEllipse = True
        Me.lblKeizokuKoyoshaKyuyoGaku3.Location = New System.Drawing.Point(108, 60)
        Me.lblKeizokuKoyoshaKyuyoGaku3.Name = "lblKeizokuKoyoshaKyuyoGaku3"
        Me.lblKeizokuKoyoshaKyuyoGaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaKyuyoGaku3.TabIndex = 2432
        Me.lblKeizokuKoyoshaKyuyoGaku3.TabStop = False
        Me.lblKeizokuKoyoshaKyuyoGaku3.Text = "33"
        Me.lblKeizokuKoyoshaKyuyoGaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakkuKyuyoGaku4
        '
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.Location = New System.Drawing.Point(147, 122)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.Name = "lblKeizokuKoyoshaHikakkuKyuyoGaku4"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.TabIndex = 2431
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.TabStop = False
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.Text = "33"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakkuKyuyoGaku3
        '
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.Location = New System.Drawing.Point(68, 122)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.Name = "lblKeizokuKoyoshaHikakkuKyuyoGaku3"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.TabIndex = 2430
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.TabStop = False
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.Text = "33"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKeizokuKoyoshaKyuyoGaku
        '
        Me.txtKeizokuKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNullValue
        Me.txtKeizokuKoyoshaKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoGaku.Location = New System.Drawing.Point(278, 49)
        Me.txtKeizokuKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeizokuKoyoshaKyuyoGaku.Name = "txtKeizokuKoyoshaKyuyoGaku"
        Me.txtKeizokuKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtKeizokuKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKeizokuKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoGaku.TabIndex = 1
        Me.txtKeizokuKoyoshaKyuyoGaku.TabStop = False
        Me.txtKeizokuKoyoshaKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeizokuKoyoshaKyuyoGaku.Value = Nothing
        '
        'txtKeizokuKoyoshaKyuyoShikyuZokaRate
        '
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNullValue
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Location = New System.Drawing.Point(686, 110)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 327680})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147155968})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Name = "txtKeizokuKoyoshaKyuyoShikyuZokaRate"
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.ReadOnly = True
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.TabIndex = 4
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Value = Nothing
        '
        'lblKeizokuKoyoshaKyuyoGaku2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoGaku2.Appearance = Appearance23
        Me.lblKeizokuKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(2, 60)
        Me.lblKeizokuKoyoshaKyuyoGaku2.Name = "lblKeizokuKoyoshaKyuyoGaku2"
        Me.lblKeizokuKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaKyuyoGaku2.TabIndex = 2417
        Me.lblKeizokuKoyoshaKyuyoGaku2.Text = "(   の1)"
        '
        'lblKeizokuKoyoshaKyuyoGaku1
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoGaku1.Appearance = Appearance24
        Me.lblKeizokuKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(2, 40)
        Me.lblKeizokuKoyoshaKyuyoGaku1.Name = "lblKeizokuKoyoshaKyuyoGaku1"
        Me.lblKeizokuKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaKyuyoGaku1.TabIndex = 2416
        Me.lblKeizokuKoyoshaKyuyoGaku1.Text = "継続雇用者給与等支給額"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaRate3
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Appearance = Appearance25
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Location = New System.Drawing.Point(412, 130)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaRate3"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.TabIndex = 2415
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Text = "(⑤＝０の場合は０)"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaRate2
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Appearance = Appearance26
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Location = New System.Drawing.Point(412, 115)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaRate2"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.TabIndex = 2414
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Text = "⑥／⑤"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaRate1
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Appearance = Appearance27
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.JustifyFull = True
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Location = New System.Drawing.Point(412, 98)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaRate1"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.TabIndex = 2413
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Text = "継続雇用者給与等支給増加割合"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaRateNo
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo.Appearance = Appearance28
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo.Location = New System.Drawing.Point(660, 90)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaRateNo"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo.TabIndex = 2412
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo.Text = "⑦"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen
        '
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen.Appearance = Appearance29
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen.Location = New System.Drawing.Point(801, 30)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen.TabIndex = 2411
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen.Text = "円"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaGaku3
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Appearance = Appearance30
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Location = New System.Drawing.Point(412, 68)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaGaku3"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.TabIndex = 2351
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Text = "(マイナスの場合は０)"
        '
        'lblKeizokuKoyosha
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyosha.Appearance = Appearance31
        Me.lblKeizokuKoyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyosha.JustifyFull = True
        Me.lblKeizokuKoyosha.Location = New System.Drawing.Point(110, 1)
        Me.lblKeizokuKoyosha.Name = "lblKeizokuKoyosha"
        Me.lblKeizokuKoyosha.Size = New System.Drawing.Size(600, 26)
        Me.lblKeizokuKoyosha.TabIndex = 2264
        Me.lblKeizokuKoyosha.Text = "継続雇用者給与等支給増加割合の計算"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 152)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine23.TabIndex = 2257
        Me.JalnorexLine23.TabStop = False
        '
        'txtKeizokuKoyoshaKyuyoShikyuZokaGaku
        '
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNullValue
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Location = New System.Drawing.Point(686, 49)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Name = "txtKeizokuKoyoshaKyuyoShikyuZokaGaku"
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.ReadOnly = True
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TabIndex = 3
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TabStop = False
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Value = Nothing
        '
        'lblKeizokuKoyoshaHikakkuKyuyoGaku2
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Appearance = Appearance32
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Location = New System.Drawing.Point(2, 122)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Name = "lblKeizokuKoyoshaHikakkuKyuyoGaku2"
    End Sub

End Class
End Namespace
