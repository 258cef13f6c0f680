Partial Class frmHtsYoteiDofukenSono2Jiyo
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.lblD3ZennenFukakachiwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenFukakachiwariKazei.JustifyFull = True
        Me.lblD3ZennenFukakachiwariKazei.Location = New System.Drawing.Point(28, 554)
        Me.lblD3ZennenFukakachiwariKazei.Name = "lblD3ZennenFukakachiwariKazei"
        Me.lblD3ZennenFukakachiwariKazei.Size = New System.Drawing.Size(124, 22)
        Me.lblD3ZennenFukakachiwariKazei.TabIndex = 2657
        Me.lblD3ZennenFukakachiwariKazei.Text = "付加価値額"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblD3ZennenFukakachiwariTotal.Appearance = Appearance36
        Me.lblD3ZennenFukakachiwariTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenFukakachiwariTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ZennenFukakachiwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenFukakachiwariTotal.JustifyFull = True
        Me.lblD3ZennenFukakachiwariTotal.Location = New System.Drawing.Point(28, 519)
        Me.lblD3ZennenFukakachiwariTotal.Name = "lblD3ZennenFukakachiwariTotal"
        Me.lblD3ZennenFukakachiwariTotal.Size = New System.Drawing.Size(124, 22)
        Me.lblD3ZennenFukakachiwariTotal.TabIndex = 2656
        Me.lblD3ZennenFukakachiwariTotal.Text = "付加価値額総額"
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 582)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine23.TabIndex = 2655
        Me.JalnorexLine23.TabStop = False
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine24.Location = New System.Drawing.Point(20, 547)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine24.TabIndex = 2654
        Me.JalnorexLine24.TabStop = False
        Me.lblD3ZennenShihonwariKazeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShihonwariKazeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ZennenShihonwariKazeiNo.IsEllipse = True
        Me.lblD3ZennenShihonwariKazeiNo.Location = New System.Drawing.Point(160, 625)
        Me.lblD3ZennenShihonwariKazeiNo.Name = "lblD3ZennenShihonwariKazeiNo"
        Me.lblD3ZennenShihonwariKazeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ZennenShihonwariKazeiNo.TabIndex = 2653
        Me.lblD3ZennenShihonwariKazeiNo.TabStop = False
        Me.lblD3ZennenShihonwariKazeiNo.Text = "47"
        Me.lblD3ZennenShihonwariKazeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblD3ZennenShotokuwariShotokuGaku.Appearance = Appearance37
        Me.lblD3ZennenShotokuwariShotokuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenShotokuwariShotokuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ZennenShotokuwariShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShotokuwariShotokuGaku.JustifyFull = True
        Me.lblD3ZennenShotokuwariShotokuGaku.Location = New System.Drawing.Point(28, 484)
        Me.lblD3ZennenShotokuwariShotokuGaku.Name = "lblD3ZennenShotokuwariShotokuGaku"
        Me.lblD3ZennenShotokuwariShotokuGaku.Size = New System.Drawing.Size(124, 22)
        Me.lblD3ZennenShotokuwariShotokuGaku.TabIndex = 2652
        Me.lblD3ZennenShotokuwariShotokuGaku.Text = "所得金額"
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine25.Location = New System.Drawing.Point(20, 477)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine25.TabIndex = 2651
        Me.JalnorexLine25.TabStop = False
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine26.Location = New System.Drawing.Point(20, 442)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine26.TabIndex = 2650
        Me.JalnorexLine26.TabStop = False
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine27.Location = New System.Drawing.Point(156, 442)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine27.TabIndex = 2649
        Me.JalnorexLine27.TabStop = False
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblD3Shotokuwari.Appearance = Appearance38
        Me.lblD3Shotokuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shotokuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shotokuwari.Location = New System.Drawing.Point(3, 455)
        Me.lblD3Shotokuwari.Name = "lblD3Shotokuwari"
        Me.lblD3Shotokuwari.Size = New System.Drawing.Size(16, 44)
        Me.lblD3Shotokuwari.TabIndex = 2648
        Me.lblD3Shotokuwari.Text = "所得割"
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 442)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine12.TabIndex = 2632
        Me.JalnorexLine12.TabStop = False
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTitleD3.Appearance = Appearance39
        Me.lblTitleD3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitleD3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitleD3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleD3.JustifyFull = True
        Me.lblTitleD3.Location = New System.Drawing.Point(60, 414)
        Me.lblTitleD3.Name = "lblTitleD3"
        Me.lblTitleD3.Size = New System.Drawing.Size(384, 22)
        Me.lblTitleD3.TabIndex = 2631
        Me.lblTitleD3.Text = "法第72条の2第1項第3号に掲げる事業　"
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 407)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine11.TabIndex = 2630
        Me.JalnorexLine11.TabStop = False
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine10.Location = New System.Drawing.Point(391, 337)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 71)
        Me.JalnorexLine10.TabIndex = 2629
        Me.JalnorexLine10.TabStop = False
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine9.Location = New System.Drawing.Point(300, 337)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 71)
        Me.JalnorexLine9.TabIndex = 2628
        Me.JalnorexLine9.TabStop = False
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine8.Location = New System.Drawing.Point(184, 337)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 71)
        Me.JalnorexLine8.TabIndex = 2627
        Me.JalnorexLine8.TabStop = False
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine7.Location = New System.Drawing.Point(156, 337)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 71)
        Me.JalnorexLine7.TabIndex = 2626
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine6.Location = New System.Drawing.Point(20, 337)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 71)
        Me.JalnorexLine6.TabIndex = 2625
        Me.JalnorexLine6.TabStop = False
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblTitleD2.Appearance = Appearance40
        Me.lblTitleD2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitleD2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitleD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleD2.JustifyFull = True
        Me.lblTitleD2.Location = New System.Drawing.Point(60, 309)
        Me.lblTitleD2.Name = "lblTitleD2"
        Me.lblTitleD2.Size = New System.Drawing.Size(384, 22)
        Me.lblTitleD2.TabIndex = 2624
        Me.lblTitleD2.Text = "法第72条の2第1項第2号に掲げる事業　"
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 302)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine5.TabIndex = 2623
        Me.JalnorexLine5.TabStop = False
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine4.Location = New System.Drawing.Point(391, 92)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 211)
        Me.JalnorexLine4.TabIndex = 2622
        Me.JalnorexLine4.TabStop = False
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine3.Location = New System.Drawing.Point(300, 92)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 211)
        Me.JalnorexLine3.TabIndex = 2621
        Me.JalnorexLine3.TabStop = False
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine2.Location = New System.Drawing.Point(184, 92)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 211)
        Me.JalnorexLine2.TabIndex = 2620
        Me.JalnorexLine2.TabStop = False
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblTitleD1.Appearance = Appearance41
        Me.lblTitleD1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitleD1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitleD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleD1.JustifyFull = True
        Me.lblTitleD1.Location = New System.Drawing.Point(60, 67)
        Me.lblTitleD1.Name = "lblTitleD1"
        Me.lblTitleD1.Size = New System.Drawing.Size(384, 22)
        Me.lblTitleD1.TabIndex = 2619
        Me.lblTitleD1.Text = "法第72条の2第1項第1号に掲げる事業"
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 63)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine1.TabIndex = 2618
        Me.JalnorexLine1.TabStop = False
        Me.txtZennenMeisaiNoufuHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZennenMeisaiNoufuHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiNoufuHojinzei.ClearAction = GrapeCity.Win.Input.ClearAction.ToDBNull
        Me.txtZennenMeisaiNoufuHojinzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiNoufuHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiNoufuHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiNoufuHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtZennenMeisaiNoufuHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiNoufuHojinzei.Location = New System.Drawing.Point(713, 345)
        Me.txtZennenMeisaiNoufuHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiNoufuHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiNoufuHojinzei.Name = "txtZennenMeisaiNoufuHojinzei"
        Me.txtZennenMeisaiNoufuHojinzei.ReadOnly = True
        Me.txtZennenMeisaiNoufuHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiNoufuHojinzei.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiNoufuHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiNoufuHojinzei.TabIndex = 52
        Me.txtZennenMeisaiNoufuHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZennenMeisaiNoufuHojinzei.Value = Nothing
        Me.lblZennenMeisaiNoufuHojinzei12.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblZennenMeisaiNoufuHojinzei12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiNoufuHojinzei12.IsEllipse = True
        Me.lblZennenMeisaiNoufuHojinzei12.Location = New System.Drawing.Point(640, 356)
        Me.lblZennenMeisaiNoufuHojinzei12.Name = "lblZennenMeisaiNoufuHojinzei12"
        Me.lblZennenMeisaiNoufuHojinzei12.Size = New System.Drawing.Size(12, 12)
        Me.lblZennenMeisaiNoufuHojinzei12.TabIndex = 2615
        Me.lblZennenMeisaiNoufuHojinzei12.TabStop = False
        Me.lblZennenMeisaiNoufuHojinzei12.Text = "29"
        Me.lblZennenMeisaiNoufuHojinzei12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblZennenMeisaiNoufuHojinzei11.Appearance = Appearance42
        Me.lblZennenMeisaiNoufuHojinzei11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenMeisaiNoufuHojinzei11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenMeisaiNoufuHojinzei11.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiNoufuHojinzei11.Location = New System.Drawing.Point(628, 356)
        Me.lblZennenMeisaiNoufuHojinzei11.Name = "lblZennenMeisaiNoufuHojinzei11"
        Me.lblZennenMeisaiNoufuHojinzei11.Size = New System.Drawing.Size(12, 12)
        Me.lblZennenMeisaiNoufuHojinzei11.TabIndex = 2614
        Me.lblZennenMeisaiNoufuHojinzei11.Text = "－"
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblZennenNofuJigyozei3.Appearance = Appearance43
        Me.lblZennenNofuJigyozei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenNofuJigyozei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenNofuJigyozei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenNofuJigyozei3.Location = New System.Drawing.Point(252, 845)
        Me.lblZennenNofuJigyozei3.Name = "lblZennenNofuJigyozei3"
        Me.lblZennenNofuJigyozei3.Size = New System.Drawing.Size(12, 16)
        Me.lblZennenNofuJigyozei3.TabIndex = 2613
        Me.lblZennenNofuJigyozei3.Text = "－"
        Me.lblZennenNofuJigyozei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenNofuJigyozei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenNofuJigyozei2.IsEllipse = True
        Me.lblZennenNofuJigyozei2.Location = New System.Drawing.Point(232, 843)
        Me.lblZennenNofuJigyozei2.Name = "lblZennenNofuJigyozei2"
        Me.lblZennenNofuJigyozei2.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenNofuJigyozei2.TabIndex = 2612
        Me.lblZennenNofuJigyozei2.TabStop = False
        Me.lblZennenNofuJigyozei2.Text = "50"
        Me.lblZennenNofuJigyozei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToDBNull
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Location = New System.Drawing.Point(713, 135)
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Name = "txtZennenMeisaiTodofukenKifuKojoGaku"
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.TabIndex = 47
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZennenMeisaiTodofukenKifuKojoGaku.Value = Nothing
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.IsEllipse = True
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.Location = New System.Drawing.Point(684, 135)
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.Name = "lblZennenMeisaiTodofukenKifuKojoGakuNo"
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.TabIndex = 2610
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.TabStop = False
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.Text = "25"
        Me.lblZennenMeisaiTodofukenKifuKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Appearance = Appearance44
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.JustifyFull = True
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Location = New System.Drawing.Point(514, 133)
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Name = "lblZennenMeisaiTodofukenKifuKojoGaku"
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Size = New System.Drawing.Size(166, 24)
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.TabIndex = 2609
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Text = "道府県民税の特定寄附金税額控除額"
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine114.Location = New System.Drawing.Point(508, 162)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine114.TabIndex = 2608
        Me.JalnorexLine114.TabStop = False
        Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine94.Location = New System.Drawing.Point(508, 197)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine94.TabIndex = 2608
        Me.JalnorexLine94.TabStop = False
        Me.txtZennenJigyoTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtZennenJigyoTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenJigyoTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToDBNull
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenJigyoTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenJigyoTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenJigyoTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(394, 756)
        Me.txtZennenJigyoTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenJigyoTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Name = "txtZennenJigyoTokuteiKifuKojoGaku"
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenJigyoTokuteiKifuKojoGaku.TabIndex = 28
        Me.txtZennenJigyoTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Value = Nothing
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.IsEllipse = True
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.Location = New System.Drawing.Point(366, 756)
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.Name = "lblZennenJigyoTokuteiKifuKojoGakuNo"
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.TabIndex = 2606
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.TabStop = False
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.Text = "51"
        Me.lblZennenJigyoTokuteiKifuKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Appearance = Appearance45
        Me.lblZennenJigyoTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenJigyoTokuteiKifuKojoGaku.JustifyFull = True
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(8, 755)
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Name = "lblZennenJigyoTokuteiKifuKojoGaku"
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(348, 22)
        Me.lblZennenJigyoTokuteiKifuKojoGaku.TabIndex = 2605
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Text = "事業税の特定寄附金税額控除額"
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 780)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine53.TabIndex = 2604
        Me.JalnorexLine53.TabStop = False
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 1230)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine28.TabIndex = 2603
        Me.JalnorexLine28.TabStop = False
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 1288)
        Me.JalnorexLine38.TabIndex = 1710
        Me.JalnorexLine38.TabStop = False
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine78.Location = New System.Drawing.Point(20, 923)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(485, 1)
        Me.JalnorexLine78.TabIndex = 2596
        Me.JalnorexLine78.TabStop = False
        Me.JalnorexLine180.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine180.Location = New System.Drawing.Point(680, 34)
        Me.JalnorexLine180.Name = "JalnorexLine180"
        Me.JalnorexLine180.Size = New System.Drawing.Size(1, 419)
        Me.JalnorexLine180.TabIndex = 2321
        Me.JalnorexLine180.TabStop = False
        Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine85.Location = New System.Drawing.Point(508, 452)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine85.TabIndex = 2577
        Me.JalnorexLine85.TabStop = False
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine68.Location = New System.Drawing.Point(508, 302)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine68.TabIndex = 1792
        Me.JalnorexLine68.TabStop = False
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine67.Location = New System.Drawing.Point(508, 267)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine67.TabIndex = 1791
        Me.JalnorexLine67.TabStop = False
        Me.lblZennenMeisaiNoufuHojinzei10.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblZennenMeisaiNoufuHojinzei10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiNoufuHojinzei10.IsEllipse = True
        Me.lblZennenMeisaiNoufuHojinzei10.Location = New System.Drawing.Point(614, 356)
        Me.lblZennenMeisaiNoufuHojinzei10.Name = "lblZennenMeisaiNoufuHojinzei10"
        Me.lblZennenMeisaiNoufuHojinzei10.Size = New System.Drawing.Size(12, 12)
        Me.lblZennenMeisaiNoufuHojinzei10.TabIndex = 2576
        Me.lblZennenMeisaiNoufuHojinzei10.TabStop = False
        Me.lblZennenMeisaiNoufuHojinzei10.Text = "28"
        Me.lblZennenMeisaiNoufuHojinzei10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZennenMeisaiNoufuHojinzei8.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblZennenMeisaiNoufuHojinzei8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiNoufuHojinzei8.IsEllipse = True
        Me.lblZennenMeisaiNoufuHojinzei8.Location = New System.Drawing.Point(588, 356)
        Me.lblZennenMeisaiNoufuHojinzei8.Name = "lblZennenMeisaiNoufuHojinzei8"
        Me.lblZennenMeisaiNoufuHojinzei8.Size = New System.Drawing.Size(12, 12)
        Me.lblZennenMeisaiNoufuHojinzei8.TabIndex = 2575
        Me.lblZennenMeisaiNoufuHojinzei8.TabStop = False
        Me.lblZennenMeisaiNoufuHojinzei8.Text = "27"
        Me.lblZennenMeisaiNoufuHojinzei8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZennenMeisaiNoufuHojinzei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblZennenMeisaiNoufuHojinzei6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiNoufuHojinzei6.IsEllipse = True
    End Sub

    Friend WithEvents lblD3ZennenFukakachiwariKazei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ZennenFukakachiwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblD3ZennenShihonwariKazeiNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ZennenShotokuwariShotokuGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblD3Shotokuwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitleD3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitleD2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitleD1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtZennenMeisaiNoufuHojinzei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblZennenMeisaiNoufuHojinzei12 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZennenMeisaiNoufuHojinzei11 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZennenNofuJigyozei3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZennenNofuJigyozei2 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtZennenMeisaiTodofukenKifuKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZennenMeisaiTodofukenKifuKojoGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZennenMeisaiTodofukenKifuKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine114 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine94 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtZennenJigyoTokuteiKifuKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZennenJigyoTokuteiKifuKojoGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZennenJigyoTokuteiKifuKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine53 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine180 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine68 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblZennenMeisaiNoufuHojinzei10 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZennenMeisaiNoufuHojinzei8 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZennenMeisaiNoufuHojinzei6 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel

End Class
