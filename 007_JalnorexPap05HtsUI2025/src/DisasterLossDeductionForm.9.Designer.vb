Partial Public Class frmHtsB07x01
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB07x01))
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtTokiKojoGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGakuTotal.Location = New System.Drawing.Point(512, 535)
        Me.txtTokiKojoGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGakuTotal.Name = "txtTokiKojoGakuTotal"
        Me.txtTokiKojoGakuTotal.ReadOnly = True
        Me.txtTokiKojoGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiKojoGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGakuTotal.TabIndex = 5
        Me.txtTokiKojoGakuTotal.TabStop = False
        Me.txtTokiKojoGakuTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiKojoGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiKojoGakuTotal.Value = Nothing
        '
        'txtYokukiKojoGakuTotal
        '
        Me.txtYokukiKojoGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKojoGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKojoGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtYokukiKojoGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKojoGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKojoGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKojoGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiKojoGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKojoGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKojoGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiKojoGakuTotal.Location = New System.Drawing.Point(680, 535)
        Me.txtYokukiKojoGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKojoGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKojoGakuTotal.Name = "txtYokukiKojoGakuTotal"
        Me.txtYokukiKojoGakuTotal.ReadOnly = True
        Me.txtYokukiKojoGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKojoGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtYokukiKojoGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKojoGakuTotal.TabIndex = 6
        Me.txtYokukiKojoGakuTotal.TabStop = False
        Me.txtYokukiKojoGakuTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtYokukiKojoGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiKojoGakuTotal.Value = Nothing
        '
        'txtMisumiKessonGakuTotal
        '
        Me.txtMisumiKessonGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMisumiKessonGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMisumiKessonGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtMisumiKessonGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMisumiKessonGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMisumiKessonGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMisumiKessonGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtMisumiKessonGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMisumiKessonGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMisumiKessonGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtMisumiKessonGakuTotal.Location = New System.Drawing.Point(344, 535)
        Me.txtMisumiKessonGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMisumiKessonGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMisumiKessonGakuTotal.Name = "txtMisumiKessonGakuTotal"
        Me.txtMisumiKessonGakuTotal.ReadOnly = True
        Me.txtMisumiKessonGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMisumiKessonGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtMisumiKessonGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMisumiKessonGakuTotal.TabIndex = 4
        Me.txtMisumiKessonGakuTotal.TabStop = False
        Me.txtMisumiKessonGakuTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtMisumiKessonGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtMisumiKessonGakuTotal.Value = Nothing
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(152, 55)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 69)
        Me.JalnorexLine9.TabIndex = 94
        Me.JalnorexLine9.TabStop = False
        '
        'dgdGenkaShokyaku
        '
        Me.dgdGenkaShokyaku.AllowTabsResize = False
        Me.dgdGenkaShokyaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdGenkaShokyaku.Controls.Add(Me.shtSonkinSannyu)
        Me.dgdGenkaShokyaku.KeepHighlighted = False
        Me.dgdGenkaShokyaku.Location = New System.Drawing.Point(3, 125)
        Me.dgdGenkaShokyaku.Name = "dgdGenkaShokyaku"
        Me.dgdGenkaShokyaku.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdGenkaShokyaku.ShowTabs = False
        Me.dgdGenkaShokyaku.Size = New System.Drawing.Size(821, 400)
        Me.dgdGenkaShokyaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenkaShokyaku.TabIndex = 2
        '
        'shtSonkinSannyu
        '
        Me.shtSonkinSannyu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSonkinSannyu.AutoScroll = True
        Me.shtSonkinSannyu.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtSonkinSannyu.Data = CType(resources.GetObject("shtSonkinSannyu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSonkinSannyu.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtSonkinSannyu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSonkinSannyu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSonkinSannyu.Location = New System.Drawing.Point(0, 0)
        Me.shtSonkinSannyu.Name = "shtSonkinSannyu"
        Me.shtSonkinSannyu.Size = New System.Drawing.Size(821, 400)
        Me.shtSonkinSannyu.TabIndex = 3
        Me.shtSonkinSannyu.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblSaigaiSonshitsuGakuKeisan
        '
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblSaigaiSonshitsuGakuKeisan.Appearance = Appearance47
        Me.lblSaigaiSonshitsuGakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiSonshitsuGakuKeisan.JustifyFull = True
        Me.lblSaigaiSonshitsuGakuKeisan.Location = New System.Drawing.Point(134, 738)
        Me.lblSaigaiSonshitsuGakuKeisan.Name = "lblSaigaiSonshitsuGakuKeisan"
        Me.lblSaigaiSonshitsuGakuKeisan.Size = New System.Drawing.Size(566, 16)
        Me.lblSaigaiSonshitsuGakuKeisan.TabIndex = 55
        Me.lblSaigaiSonshitsuGakuKeisan.Text = "災害により生じた損失の額がある場合の繰越控除の対象となる欠損金額等の計算"
        '
        'lblKessonkinKurimodoshiGaku
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKessonkinKurimodoshiGaku.Appearance = Appearance12
        Me.lblKessonkinKurimodoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonkinKurimodoshiGaku.JustifyFull = True
        Me.lblKessonkinKurimodoshiGaku.Location = New System.Drawing.Point(488, 579)
        Me.lblKessonkinKurimodoshiGaku.Name = "lblKessonkinKurimodoshiGaku"
        Me.lblKessonkinKurimodoshiGaku.Size = New System.Drawing.Size(168, 16)
        Me.lblKessonkinKurimodoshiGaku.TabIndex = 45
        Me.lblKessonkinKurimodoshiGaku.Text = "欠損金の繰戻し額"
        '
        'lblSaigaiSonshitsu2
        '
        Me.lblSaigaiSonshitsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblSaigaiSonshitsu2.Location = New System.Drawing.Point(17, 937)
        Me.lblSaigaiSonshitsu2.Name = "lblSaigaiSonshitsu2"
        Me.lblSaigaiSonshitsu2.Size = New System.Drawing.Size(16, 80)
        Me.lblSaigaiSonshitsu2.TabIndex = 74
        Me.lblSaigaiSonshitsu2.Text = "じた損失の額"
        '
        'lblSaigaiSonshitsuSubTotal2
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblSaigaiSonshitsuSubTotal2.Appearance = Appearance42
        Me.lblSaigaiSonshitsuSubTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiSonshitsuSubTotal2.JustifyFull = True
        Me.lblSaigaiSonshitsuSubTotal2.Location = New System.Drawing.Point(114, 1037)
        Me.lblSaigaiSonshitsuSubTotal2.Name = "lblSaigaiSonshitsuSubTotal2"
        Me.lblSaigaiSonshitsuSubTotal2.Size = New System.Drawing.Size(111, 16)
        Me.lblSaigaiSonshitsuSubTotal2.TabIndex = 80
        Me.lblSaigaiSonshitsuSubTotal2.Text = "(7)+(8)+(9)"
        '
        'lblSashihiki2
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblSashihiki2.Appearance = Appearance38
        Me.lblSashihiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihiki2.JustifyFull = True
        Me.lblSashihiki2.Location = New System.Drawing.Point(113, 1117)
        Me.lblSashihiki2.Name = "lblSashihiki2"
        Me.lblSashihiki2.Size = New System.Drawing.Size(80, 16)
        Me.lblSashihiki2.TabIndex = 85
        Me.lblSashihiki2.Text = "(10)-(11)"
        '
        'lblKurikoshiKojoSonshitsu2
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKurikoshiKojoSonshitsu2.Appearance = Appearance39
        Me.lblKurikoshiKojoSonshitsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKojoSonshitsu2.JustifyFull = True
        Me.lblKurikoshiKojoSonshitsu2.JustifyPaddingLeft = 5
        Me.lblKurikoshiKojoSonshitsu2.JustifyPaddingRight = 5
        Me.lblKurikoshiKojoSonshitsu2.Location = New System.Drawing.Point(9, 1276)
        Me.lblKurikoshiKojoSonshitsu2.Name = "lblKurikoshiKojoSonshitsu2"
        Me.lblKurikoshiKojoSonshitsu2.Size = New System.Drawing.Size(288, 16)
        Me.lblKurikoshiKojoSonshitsu2.TabIndex = 88
        Me.lblKurikoshiKojoSonshitsu2.Text = "((6の③)と((12の③)-(14の③))のうち少ない金額)"
        '
        'lblYen4_3
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblYen4_3.Appearance = Appearance63
        Me.lblYen4_3.AutoSize = True
        Me.lblYen4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4_3.Location = New System.Drawing.Point(809, 855)
        Me.lblYen4_3.Name = "lblYen4_3"
        Me.lblYen4_3.Size = New System.Drawing.Size(15, 12)
        Me.lblYen4_3.TabIndex = 127
        Me.lblYen4_3.Text = "円"
        '
        'lblYen5_2
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblYen5_2.Appearance = Appearance46
        Me.lblYen5_2.AutoSize = True
        Me.lblYen5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5_2.Location = New System.Drawing.Point(642, 895)
        Me.lblYen5_2.Name = "lblYen5_2"
        Me.lblYen5_2.Size = New System.Drawing.Size(15, 12)
        Me.lblYen5_2.TabIndex = 126
        Me.lblYen5_2.Text = "円"
        '
        'lblYen5_1
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblYen5_1.Appearance = Appearance49
        Me.lblYen5_1.AutoSize = True
        Me.lblYen5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5_1.Location = New System.Drawing.Point(473, 895)
        Me.lblYen5_1.Name = "lblYen5_1"
        Me.lblYen5_1.Size = New System.Drawing.Size(15, 12)
        Me.lblYen5_1.TabIndex = 124
        Me.lblYen5_1.Text = "円"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(320, 55)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 69)
        Me.JalnorexLine5.TabIndex = 95
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(305, 853)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 440)
        Me.JalnorexLine42.TabIndex = 120
        Me.JalnorexLine42.TabStop = False
        '
        'lblMesshitsu
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblMesshitsu.Appearance = Appearance28
        Me.lblMesshitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMesshitsu.JustifyFull = True
        Me.lblMesshitsu.Location = New System.Drawing.Point(37, 907)
        Me.lblMesshitsu.Name = "lblMesshitsu"
        Me.lblMesshitsu.Size = New System.Drawing.Size(264, 16)
        Me.lblMesshitsu.TabIndex = 75
        Me.lblMesshitsu.Text = "資産の滅失等により生じた損失の額"
        '
        'lblKaifuku
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKaifuku.Appearance = Appearance58
        Me.lblKaifuku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaifuku.JustifyFull = True
        Me.lblKaifuku.Location = New System.Drawing.Point(37, 938)
        Me.lblKaifuku.Name = "lblKaifuku"
        Me.lblKaifuku.Size = New System.Drawing.Size(264, 16)
        Me.lblKaifuku.TabIndex = 77
        Me.lblKaifuku.Text = "被害資産の原状回復のための費用等に"
        '
        'lblSaigaiSonshitsuSubTotal1
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblSaigaiSonshitsuSubTotal1.Appearance = Appearance37
        Me.lblSaigaiSonshitsuSubTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiSonshitsuSubTotal1.JustifyFull = True
        Me.lblSaigaiSonshitsuSubTotal1.Location = New System.Drawing.Point(162, 1021)
        Me.lblSaigaiSonshitsuSubTotal1.Name = "lblSaigaiSonshitsuSubTotal1"
        Me.lblSaigaiSonshitsuSubTotal1.Size = New System.Drawing.Size(22, 16)
        Me.lblSaigaiSonshitsuSubTotal1.TabIndex = 79
        Me.lblSaigaiSonshitsuSubTotal1.Text = "計"
        '
        'lblSashihikiNo
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblSashihikiNo.Appearance = Appearance33
        Me.lblSashihikiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiNo.Location = New System.Drawing.Point(305, 1102)
        Me.lblSashihikiNo.Name = "lblSashihikiNo"
        Me.lblSashihikiNo.Size = New System.Drawing.Size(18, 24)
        Me.lblSashihikiNo.TabIndex = 86
        Me.lblSashihikiNo.Text = "12"
        '
        'lblHokenNo
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblHokenNo.Appearance = Appearance34
        Me.lblHokenNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHokenNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenNo.Location = New System.Drawing.Point(305, 1062)
        Me.lblHokenNo.Name = "lblHokenNo"
        Me.lblHokenNo.Size = New System.Drawing.Size(18, 24)
        Me.lblHokenNo.TabIndex = 83
        Me.lblHokenNo.Text = "11"
        '
        'lblSaigaiSonshitsuSubTotalNo
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblSaigaiSonshitsuSubTotalNo.Appearance = Appearance35
        Me.lblSaigaiSonshitsuSubTotalNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigaiSonshitsuSubTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiSonshitsuSubTotalNo.Location = New System.Drawing.Point(305, 1022)
        Me.lblSaigaiSonshitsuSubTotalNo.Name = "lblSaigaiSonshitsuSubTotalNo"
        Me.lblSaigaiSonshitsuSubTotalNo.Size = New System.Drawing.Size(18, 24)
        Me.lblSaigaiSonshitsuSubTotalNo.TabIndex = 81
        Me.lblSaigaiSonshitsuSubTotalNo.Text = "10"
        '
        'lblKaifukuNo
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKaifukuNo.Appearance = Appearance26
        Me.lblKaifukuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaifukuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaifukuNo.Location = New System.Drawing.Point(305, 942)
        Me.lblKaifukuNo.Name = "lblKaifukuNo"
        Me.lblKaifukuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblKaifukuNo.TabIndex = 78
        Me.lblKaifukuNo.Text = "8"
        '
        'lblMesshitsuNo
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblMesshitsuNo.Appearance = Appearance27
        Me.lblMesshitsuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMesshitsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMesshitsuNo.Location = New System.Drawing.Point(305, 902)
        Me.lblMesshitsuNo.Name = "lblMesshitsuNo"
        Me.lblMesshitsuNo.Size = New System.Drawing.Size(16, 24)
        Me.lblMesshitsuNo.TabIndex = 76
        Me.lblMesshitsuNo.Text = "7"
        '
        'lblKurikoshiKojoSonshitsu1
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKurikoshiKojoSonshitsu1.Appearance = Appearance40
        Me.lblKurikoshiKojoSonshitsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKojoSonshitsu1.JustifyFull = True
        Me.lblKurikoshiKojoSonshitsu1.Location = New System.Drawing.Point(9, 1260)
        Me.lblKurikoshiKojoSonshitsu1.Name = "lblKurikoshiKojoSonshitsu1"
        Me.lblKurikoshiKojoSonshitsu1.Size = New System.Drawing.Size(288, 16)
        Me.lblKurikoshiKojoSonshitsu1.TabIndex = 87
        Me.lblKurikoshiKojoSonshitsu1.Text = "繰越控除の対象となる欠損金額"
        '
        'lblSashihiki1
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblSashihiki1.Appearance = Appearance36
        Me.lblSashihiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihiki1.JustifyFull = True
        Me.lblSashihiki1.Location = New System.Drawing.Point(9, 1101)
        Me.lblSashihiki1.Name = "lblSashihiki1"
        Me.lblSashihiki1.Size = New System.Drawing.Size(288, 16)
        Me.lblSashihiki1.TabIndex = 84
        Me.lblSashihiki1.Text = "差引災害により生じた損失の額"
        '
        'lblHoken
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblHoken.Appearance = Appearance30
        Me.lblHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoken.JustifyFull = True
        Me.lblHoken.Location = New System.Drawing.Point(9, 1066)
        Me.lblHoken.Name = "lblHoken"
        Me.lblHoken.Size = New System.Drawing.Size(288, 16)
        Me.lblHoken.TabIndex = 82
        Me.lblHoken.Text = "保険金又は損害賠償金等の額"
        '
        'lblTokiKesson1
        '
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblTokiKesson1.Appearance = Appearance48
        Me.lblTokiKesson1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKesson1.JustifyFull = True
        Me.lblTokiKesson1.Location = New System.Drawing.Point(9, 861)
        Me.lblTokiKesson1.Name = "lblTokiKesson1"
        Me.lblTokiKesson1.Size = New System.Drawing.Size(296, 16)
        Me.lblTokiKesson1.TabIndex = 67
        Me.lblTokiKesson1.Text = "当期の欠損金額"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(1, 1133)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine46.TabIndex = 117
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(1, 1093)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine45.TabIndex = 116
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(1, 1053)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine44.TabIndex = 115
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(33, 973)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(792, 1)
        Me.JalnorexLine43.TabIndex = 114
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(33, 933)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(792, 1)
        Me.JalnorexLine41.TabIndex = 113
        Me.JalnorexLine41.TabStop = False
        '
        'lblSaigaiSonshitsu1
        '
        Me.lblSaigaiSonshitsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblSaigaiSonshitsu1.Location = New System.Drawing.Point(3, 937)
        Me.lblSaigaiSonshitsu1.Name = "lblSaigaiSonshitsu1"
        Me.lblSaigaiSonshitsu1.Size = New System.Drawing.Size(16, 80)
        Me.lblSaigaiSonshitsu1.TabIndex = 73
        Me.lblSaigaiSonshitsu1.Text = "災害により生"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(33, 893)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 160)
        Me.JalnorexLine40.TabIndex = 119
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(1, 893)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine36.TabIndex = 112
        Me.JalnorexLine36.TabStop = False
        '
        'lblSaigaiShisan
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblSaigaiShisan.Appearance = Appearance43
        Me.lblSaigaiShisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShisan.JustifyFull = True
        Me.lblSaigaiShisan.Location = New System.Drawing.Point(9, 821)
        Me.lblSaigaiShisan.Name = "lblSaigaiShisan"
        Me.lblSaigaiShisan.Size = New System.Drawing.Size(304, 16)
        Me.lblSaigaiShisan.TabIndex = 58
        Me.lblSaigaiShisan.Text = "災害を受けた資産の別"
        '
        'lblSaigaiShuruiName
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblSaigaiShuruiName.Appearance = Appearance44
        Me.lblSaigaiShuruiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShuruiName.JustifyFull = True
        Me.lblSaigaiShuruiName.Location = New System.Drawing.Point(9, 781)
        Me.lblSaigaiShuruiName.Name = "lblSaigaiShuruiName"
        Me.lblSaigaiShuruiName.Size = New System.Drawing.Size(304, 16)
        Me.lblSaigaiShuruiName.TabIndex = 56
        Me.lblSaigaiShuruiName.Text = "災害の種類"
        '
        'lblSaigaiStopDate
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSaigaiStopDate.Appearance = Appearance13
        Me.lblSaigaiStopDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiStopDate.Location = New System.Drawing.Point(495, 771)
        Me.lblSaigaiStopDate.Name = "lblSaigaiStopDate"
        Me.lblSaigaiStopDate.Size = New System.Drawing.Size(161, 32)
        Me.lblSaigaiStopDate.TabIndex = 57
        Me.lblSaigaiStopDate.Text = "災害のやんだ日又はやむを得ない事情のやんだ日"
        '
        'lblSaigaiShisan1
        '
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblSaigaiShisan1.Appearance = Appearance45
        Me.lblSaigaiShisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShisan1.JustifyFull = True
        Me.lblSaigaiShisan1.Location = New System.Drawing.Point(329, 813)
        Me.lblSaigaiShisan1.Name = "lblSaigaiShisan1"
        Me.lblSaigaiShisan1.Size = New System.Drawing.Size(152, 16)
        Me.lblSaigaiShisan1.TabIndex = 59
        Me.lblSaigaiShisan1.Text = "棚卸資産"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 853)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine34.TabIndex = 111
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(1, 805)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine27.TabIndex = 110
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(1, 765)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine17.TabIndex = 109
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(1, 725)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine14.TabIndex = 108
        Me.JalnorexLine14.TabStop = False
        '
        'lblGokei
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblGokei.Appearance = Appearance29
        Me.lblGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei.JustifyFull = True
        Me.lblGokei.Location = New System.Drawing.Point(88, 697)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(160, 16)
        Me.lblGokei.TabIndex = 52
        Me.lblGokei.Text = "合計"
        '
        'lblDojoNouchi
        '
        Me.lblDojoNouchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblDojoNouchi.Location = New System.Drawing.Point(40, 611)
        Me.lblDojoNouchi.Name = "lblDojoNouchi"
        Me.lblDojoNouchi.Size = New System.Drawing.Size(16, 72)
        Me.lblDojoNouchi.TabIndex = 46
        Me.lblDojoNouchi.Text = "同上のうち"
    End Sub

End Class
