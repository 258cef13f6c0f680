Partial Class frmHtsB03x01f
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Name = "txtShotokuChukanSaigaiKessonEkikinSannyuGaku"
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.ReadOnly = True
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.TabIndex = 18
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.TabStop = False
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Value = Nothing
        '
        'lblShotokuChukanSaigaiKessonEkikinSannyuGaku3
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku3.Appearance = Appearance23
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku3.Location = New System.Drawing.Point(225, 747)
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku3.Name = "lblShotokuChukanSaigaiKessonEkikinSannyuGaku3"
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku3.Size = New System.Drawing.Size(18, 21)
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku3.TabIndex = 719
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku3.Text = "16"
        '
        'lblShotokuChukanSaigaiKessonEkikinSannyuGaku2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku2.Appearance = Appearance24
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku2.JustifyFull = True
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku2.Location = New System.Drawing.Point(27, 759)
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku2.Name = "lblShotokuChukanSaigaiKessonEkikinSannyuGaku2"
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku2.Size = New System.Drawing.Size(195, 17)
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku2.TabIndex = 718
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku2.Text = "に係る災害損失欠損金額の益金算入額"
        '
        'lblShotokuChukanSaigaiKessonEkikinSannyuGaku1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku1.Appearance = Appearance25
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku1.JustifyFull = True
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku1.Location = New System.Drawing.Point(27, 738)
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku1.Name = "lblShotokuChukanSaigaiKessonEkikinSannyuGaku1"
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku1.Size = New System.Drawing.Size(195, 17)
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku1.TabIndex = 717
        Me.lblShotokuChukanSaigaiKessonEkikinSannyuGaku1.Text = "中間申告における繰戻しによる還付"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine43.Location = New System.Drawing.Point(416, 146)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine43.TabIndex = 716
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(822, 1)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 832)
        Me.JalnorexLine33.TabIndex = 51
        Me.JalnorexLine33.TabStop = False
        '
        'lblShotokuKeisan2
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblShotokuKeisan2.Appearance = Appearance26
        Me.lblShotokuKeisan2.Location = New System.Drawing.Point(394, 3)
        Me.lblShotokuKeisan2.Name = "lblShotokuKeisan2"
        Me.lblShotokuKeisan2.Size = New System.Drawing.Size(21, 721)
        Me.lblShotokuKeisan2.TabIndex = 157
        Me.lblShotokuKeisan2.Text = "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "得" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "準" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine30.Location = New System.Drawing.Point(393, 1)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 832)
        Me.JalnorexLine30.TabIndex = 458
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine28.Location = New System.Drawing.Point(224, 1)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 833)
        Me.JalnorexLine28.TabIndex = 69
        Me.JalnorexLine28.TabStop = False
        '
        'txtShotokuBeefKojoGaku
        '
        Me.txtShotokuBeefKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuBeefKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuBeefKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShotokuBeefKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuBeefKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuBeefKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuBeefKojoGaku.Location = New System.Drawing.Point(676, 577)
        Me.txtShotokuBeefKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuBeefKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuBeefKojoGaku.Name = "txtShotokuBeefKojoGaku"
        Me.txtShotokuBeefKojoGaku.ReadOnly = True
        Me.txtShotokuBeefKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuBeefKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuBeefKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuBeefKojoGaku.TabIndex = 14
        Me.txtShotokuBeefKojoGaku.Value = Nothing
        '
        'txtShotokuKessonkinTokikojoGaku
        '
        Me.txtShotokuKessonkinTokikojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKessonkinTokikojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKessonkinTokikojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShotokuKessonkinTokikojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKessonkinTokikojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKessonkinTokikojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKessonkinTokikojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKessonkinTokikojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonkinTokikojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKessonkinTokikojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKessonkinTokikojoGaku.Location = New System.Drawing.Point(250, 685)
        Me.txtShotokuKessonkinTokikojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKessonkinTokikojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKessonkinTokikojoGaku.Name = "txtShotokuKessonkinTokikojoGaku"
        Me.txtShotokuKessonkinTokikojoGaku.ReadOnly = True
        Me.txtShotokuKessonkinTokikojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKessonkinTokikojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuKessonkinTokikojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonkinTokikojoGaku.TabIndex = 16
        Me.txtShotokuKessonkinTokikojoGaku.TabStop = False
        Me.txtShotokuKessonkinTokikojoGaku.Value = Nothing
        '
        'lblShotokuKessonkinTokikojoGaku3
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonkinTokikojoGaku3.Appearance = Appearance27
        Me.lblShotokuKessonkinTokikojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShotokuKessonkinTokikojoGaku3.JustifyFull = True
        Me.lblShotokuKessonkinTokikojoGaku3.JustifyPaddingLeft = 9
        Me.lblShotokuKessonkinTokikojoGaku3.JustifyPaddingRight = 5
        Me.lblShotokuKessonkinTokikojoGaku3.Location = New System.Drawing.Point(25, 709)
        Me.lblShotokuKessonkinTokikojoGaku3.Name = "lblShotokuKessonkinTokikojoGaku3"
        Me.lblShotokuKessonkinTokikojoGaku3.Size = New System.Drawing.Size(200, 14)
        Me.lblShotokuKessonkinTokikojoGaku3.TabIndex = 680
        Me.lblShotokuKessonkinTokikojoGaku3.Text = "若しくは｢21｣又は別表七(四)｢10｣)"
        '
        'lblShotokuKessonkinTokikojoGaku2
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonkinTokikojoGaku2.Appearance = Appearance28
        Me.lblShotokuKessonkinTokikojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShotokuKessonkinTokikojoGaku2.JustifyFull = True
        Me.lblShotokuKessonkinTokikojoGaku2.Location = New System.Drawing.Point(25, 688)
        Me.lblShotokuKessonkinTokikojoGaku2.Name = "lblShotokuKessonkinTokikojoGaku2"
        Me.lblShotokuKessonkinTokikojoGaku2.Size = New System.Drawing.Size(200, 15)
        Me.lblShotokuKessonkinTokikojoGaku2.TabIndex = 679
        Me.lblShotokuKessonkinTokikojoGaku2.Text = "(別表七(一)｢4の計｣)＋(別表七(三)｢9｣"
        '
        'lblShotokuKessonkinTokikojoGaku1
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonkinTokikojoGaku1.Appearance = Appearance29
        Me.lblShotokuKessonkinTokikojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShotokuKessonkinTokikojoGaku1.JustifyFull = True
        Me.lblShotokuKessonkinTokikojoGaku1.Location = New System.Drawing.Point(25, 668)
        Me.lblShotokuKessonkinTokikojoGaku1.Name = "lblShotokuKessonkinTokikojoGaku1"
        Me.lblShotokuKessonkinTokikojoGaku1.Size = New System.Drawing.Size(200, 20)
        Me.lblShotokuKessonkinTokikojoGaku1.TabIndex = 678
        Me.lblShotokuKessonkinTokikojoGaku1.Text = "欠損金等の当期控除額"
        '
        'txtShotokuItenShisanJotoRiekiGaku
        '
        Me.txtShotokuItenShisanJotoRiekiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuItenShisanJotoRiekiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuItenShisanJotoRiekiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShotokuItenShisanJotoRiekiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuItenShisanJotoRiekiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuItenShisanJotoRiekiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuItenShisanJotoRiekiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuItenShisanJotoRiekiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuItenShisanJotoRiekiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuItenShisanJotoRiekiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuItenShisanJotoRiekiGaku.Location = New System.Drawing.Point(250, 395)
        Me.txtShotokuItenShisanJotoRiekiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuItenShisanJotoRiekiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuItenShisanJotoRiekiGaku.Name = "txtShotokuItenShisanJotoRiekiGaku"
        Me.txtShotokuItenShisanJotoRiekiGaku.ReadOnly = True
        Me.txtShotokuItenShisanJotoRiekiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuItenShisanJotoRiekiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuItenShisanJotoRiekiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuItenShisanJotoRiekiGaku.TabIndex = 11
        Me.txtShotokuItenShisanJotoRiekiGaku.TabStop = False
        Me.txtShotokuItenShisanJotoRiekiGaku.Value = Nothing
        '
        'lblShotokuItenShisanJotoRiekiGaku3
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblShotokuItenShisanJotoRiekiGaku3.Appearance = Appearance30
        Me.lblShotokuItenShisanJotoRiekiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuItenShisanJotoRiekiGaku3.Location = New System.Drawing.Point(25, 415)
        Me.lblShotokuItenShisanJotoRiekiGaku3.Name = "lblShotokuItenShisanJotoRiekiGaku3"
        Me.lblShotokuItenShisanJotoRiekiGaku3.Size = New System.Drawing.Size(200, 17)
        Me.lblShotokuItenShisanJotoRiekiGaku3.TabIndex = 675
        Me.lblShotokuItenShisanJotoRiekiGaku3.Text = "(別表四｢38｣)"
        '
        'lblShotokuItenShisanJotoRiekiGaku2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblShotokuItenShisanJotoRiekiGaku2.Appearance = Appearance31
        Me.lblShotokuItenShisanJotoRiekiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuItenShisanJotoRiekiGaku2.JustifyFull = True
        Me.lblShotokuItenShisanJotoRiekiGaku2.Location = New System.Drawing.Point(25, 397)
        Me.lblShotokuItenShisanJotoRiekiGaku2.Name = "lblShotokuItenShisanJotoRiekiGaku2"
        Me.lblShotokuItenShisanJotoRiekiGaku2.Size = New System.Drawing.Size(200, 17)
        Me.lblShotokuItenShisanJotoRiekiGaku2.TabIndex = 674
        Me.lblShotokuItenShisanJotoRiekiGaku2.Text = "譲渡利益額又は譲渡損失額"
        '
        'lblShotokuItenShisanJotoRiekiGaku1
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblShotokuItenShisanJotoRiekiGaku1.Appearance = Appearance32
        Me.lblShotokuItenShisanJotoRiekiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuItenShisanJotoRiekiGaku1.JustifyFull = True
        Me.lblShotokuItenShisanJotoRiekiGaku1.Location = New System.Drawing.Point(25, 379)
        Me.lblShotokuItenShisanJotoRiekiGaku1.Name = "lblShotokuItenShisanJotoRiekiGaku1"
        Me.lblShotokuItenShisanJotoRiekiGaku1.Size = New System.Drawing.Size(200, 17)
        Me.lblShotokuItenShisanJotoRiekiGaku1.TabIndex = 673
        Me.lblShotokuItenShisanJotoRiekiGaku1.Text = "非適格合併による移転資産等の"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine56.Location = New System.Drawing.Point(25, 434)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine56.TabIndex = 665
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine14.Location = New System.Drawing.Point(2, 276)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(393, 1)
        Me.JalnorexLine14.TabIndex = 442
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine15.Location = New System.Drawing.Point(24, 47)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine15.TabIndex = 443
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine16.Location = New System.Drawing.Point(25, 80)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine16.TabIndex = 444
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine53.Location = New System.Drawing.Point(416, 562)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine53.TabIndex = 639
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine52.Location = New System.Drawing.Point(416, 439)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine52.TabIndex = 638
        Me.JalnorexLine52.TabStop = False
        '
        'lblShotokuJuzoEkikinFusannyuGaku2
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Top"
        Me.lblShotokuJuzoEkikinFusannyuGaku2.Appearance = Appearance33
        Me.lblShotokuJuzoEkikinFusannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblShotokuJuzoEkikinFusannyuGaku2.Location = New System.Drawing.Point(25, 578)
        Me.lblShotokuJuzoEkikinFusannyuGaku2.Name = "lblShotokuJuzoEkikinFusannyuGaku2"
        Me.lblShotokuJuzoEkikinFusannyuGaku2.Size = New System.Drawing.Size(200, 14)
        Me.lblShotokuJuzoEkikinFusannyuGaku2.TabIndex = 636
        Me.lblShotokuJuzoEkikinFusannyuGaku2.Text = "(別表四｢16｣)"
        '
        'lblShotokuJuzoEkikinFusannyuGaku1
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblShotokuJuzoEkikinFusannyuGaku1.Appearance = Appearance34
        Me.lblShotokuJuzoEkikinFusannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuJuzoEkikinFusannyuGaku1.JustifyFull = True
        Me.lblShotokuJuzoEkikinFusannyuGaku1.Location = New System.Drawing.Point(25, 561)
        Me.lblShotokuJuzoEkikinFusannyuGaku1.Name = "lblShotokuJuzoEkikinFusannyuGaku1"
        Me.lblShotokuJuzoEkikinFusannyuGaku1.Size = New System.Drawing.Size(200, 15)
        Me.lblShotokuJuzoEkikinFusannyuGaku1.TabIndex = 635
        Me.lblShotokuJuzoEkikinFusannyuGaku1.Text = "受贈益の益金不算入額"
        '
        'txtShotokuJuzoEkikinFusannyuGaku
        '
        Me.txtShotokuJuzoEkikinFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuJuzoEkikinFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuJuzoEkikinFusannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShotokuJuzoEkikinFusannyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuJuzoEkikinFusannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuJuzoEkikinFusannyuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuJuzoEkikinFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuJuzoEkikinFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuJuzoEkikinFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuJuzoEkikinFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuJuzoEkikinFusannyuGaku.Location = New System.Drawing.Point(250, 566)
        Me.txtShotokuJuzoEkikinFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuJuzoEkikinFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuJuzoEkikinFusannyuGaku.Name = "txtShotokuJuzoEkikinFusannyuGaku"
        Me.txtShotokuJuzoEkikinFusannyuGaku.ReadOnly = True
        Me.txtShotokuJuzoEkikinFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuJuzoEkikinFusannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuJuzoEkikinFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuJuzoEkikinFusannyuGaku.TabIndex = 14
        Me.txtShotokuJuzoEkikinFusannyuGaku.TabStop = False
        Me.txtShotokuJuzoEkikinFusannyuGaku.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine31.Location = New System.Drawing.Point(649, 2)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 831)
        Me.JalnorexLine31.TabIndex = 459
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine50.Location = New System.Drawing.Point(25, 594)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine50.TabIndex = 632
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine49.Location = New System.Drawing.Point(393, 786)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(429, 1)
        Me.JalnorexLine49.TabIndex = 631
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine2.Location = New System.Drawing.Point(25, 558)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine2.TabIndex = 471
        Me.JalnorexLine2.TabStop = False
        '
        'lblShotokuForeignEkikinFusannyuGaku4
        '
        Appearance35.TextVAlignAsString = "Bottom"
        Me.lblShotokuForeignEkikinFusannyuGaku4.Appearance = Appearance35
        Me.lblShotokuForeignEkikinFusannyuGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuForeignEkikinFusannyuGaku4.Location = New System.Drawing.Point(25, 541)
        Me.lblShotokuForeignEkikinFusannyuGaku4.Name = "lblShotokuForeignEkikinFusannyuGaku4"
        Me.lblShotokuForeignEkikinFusannyuGaku4.Size = New System.Drawing.Size(200, 14)
        Me.lblShotokuForeignEkikinFusannyuGaku4.TabIndex = 615
        Me.lblShotokuForeignEkikinFusannyuGaku4.Text = "｢27の計｣)"
        '
        'lblShotokuKampuKin2
        '
        Appearance36.TextVAlignAsString = "Bottom"
        Me.lblShotokuKampuKin2.Appearance = Appearance36
        Me.lblShotokuKampuKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKampuKin2.JustifyFull = True
        Me.lblShotokuKampuKin2.Location = New System.Drawing.Point(25, 623)
        Me.lblShotokuKampuKin2.Name = "lblShotokuKampuKin2"
        Me.lblShotokuKampuKin2.Size = New System.Drawing.Size(200, 15)
        Me.lblShotokuKampuKin2.TabIndex = 539
        Me.lblShotokuKampuKin2.Text = "中間納付額に係る還付金を除く。)"
        '
        'lblShotokuKampuKin1
        '
        Appearance37.TextVAlignAsString = "Top"
        Me.lblShotokuKampuKin1.Appearance = Appearance37
        Me.lblShotokuKampuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKampuKin1.JustifyFull = True
        Me.lblShotokuKampuKin1.Location = New System.Drawing.Point(25, 602)
        Me.lblShotokuKampuKin1.Name = "lblShotokuKampuKin1"
        Me.lblShotokuKampuKin1.Size = New System.Drawing.Size(200, 14)
        Me.lblShotokuKampuKin1.TabIndex = 538
        Me.lblShotokuKampuKin1.Text = "法人税額の還付金等(過誤納及び"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine29.Location = New System.Drawing.Point(243, 1)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 833)
        Me.JalnorexLine29.TabIndex = 70
        Me.JalnorexLine29.TabStop = False
        '
        'lblShotokuKampuKin3
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblShotokuKampuKin3.Appearance = Appearance38
        Me.lblShotokuKampuKin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKampuKin3.JustifyFull = True
        Me.lblShotokuKampuKin3.Location = New System.Drawing.Point(25, 644)
        Me.lblShotokuKampuKin3.Name = "lblShotokuKampuKin3"
        Me.lblShotokuKampuKin3.Size = New System.Drawing.Size(200, 15)
        Me.lblShotokuKampuKin3.TabIndex = 531
        Me.lblShotokuKampuKin3.Text = "(別表四｢19｣)+(別表4付表｢7｣)"
        '
        'txtTeigakuKijunGaku
        '
        Me.txtTeigakuKijunGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTeigakuKijunGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeigakuKijunGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtTeigakuKijunGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTeigakuKijunGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTeigakuKijunGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTeigakuKijunGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTeigakuKijunGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKijunGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeigakuKijunGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTeigakuKijunGaku.Location = New System.Drawing.Point(250, 296)
        Me.txtTeigakuKijunGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTeigakuKijunGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTeigakuKijunGaku.Name = "txtTeigakuKijunGaku"
        Me.txtTeigakuKijunGaku.ReadOnly = True
        Me.txtTeigakuKijunGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtTeigakuKijunGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTeigakuKijunGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKijunGaku.TabIndex = 9
        Me.txtTeigakuKijunGaku.TabStop = False
        Me.txtTeigakuKijunGaku.Value = Nothing
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeft
        Me.JalnorexLine19.Location = New System.Drawing.Point(25, 199)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine19.TabIndex = 447
        Me.JalnorexLine19.TabStop = False
        '
        'lblRyuhoKojoGaku3
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblRyuhoKojoGaku3.Appearance = Appearance39
        Me.lblRyuhoKojoGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRyuhoKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyuhoKojoGaku3.Location = New System.Drawing.Point(650, 800)
        Me.lblRyuhoKojoGaku3.Name = "lblRyuhoKojoGaku3"
    End Sub

End Class
