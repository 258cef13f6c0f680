Partial Public Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        'lblShakaiHokenShogaishaNichijoseikatsu2
        '
        Me.lblShakaiHokenShogaishaNichijoseikatsu2.TabIndex = 2561
        Me.lblShakaiHokenShogaishaNichijoseikatsu2.Text = "総合的に支援するための法律"
        '
        'lblShakaiHokenShinshinSoshitsu2
        '
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenShinshinSoshitsu2.Appearance = Appearance72
        Me.lblShakaiHokenShinshinSoshitsu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenShinshinSoshitsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenShinshinSoshitsu2.JustifyFull = True
        Me.lblShakaiHokenShinshinSoshitsu2.Location = New System.Drawing.Point(29, 616)
        Me.lblShakaiHokenShinshinSoshitsu2.Name = "lblShakaiHokenShinshinSoshitsu2"
        Me.lblShakaiHokenShinshinSoshitsu2.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenShinshinSoshitsu2.TabIndex = 2560
        Me.lblShakaiHokenShinshinSoshitsu2.Text = "った者の医療及び観察等に関する法律"
        '
        'lblShakaiHokenKansenYobo2
        '
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKansenYobo2.Appearance = Appearance73
        Me.lblShakaiHokenKansenYobo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKansenYobo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKansenYobo2.JustifyFull = True
        Me.lblShakaiHokenKansenYobo2.Location = New System.Drawing.Point(29, 581)
        Me.lblShakaiHokenKansenYobo2.Name = "lblShakaiHokenKansenYobo2"
        Me.lblShakaiHokenKansenYobo2.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenKansenYobo2.TabIndex = 2559
        Me.lblShakaiHokenKansenYobo2.Text = "者に対する医療に関する法律"
        '
        'lblShakaiHokenSeishinHoken2
        '
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenSeishinHoken2.Appearance = Appearance90
        Me.lblShakaiHokenSeishinHoken2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenSeishinHoken2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenSeishinHoken2.JustifyFull = True
        Me.lblShakaiHokenSeishinHoken2.Location = New System.Drawing.Point(29, 511)
        Me.lblShakaiHokenSeishinHoken2.Name = "lblShakaiHokenSeishinHoken2"
        Me.lblShakaiHokenSeishinHoken2.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenSeishinHoken2.TabIndex = 2558
        Me.lblShakaiHokenSeishinHoken2.Text = "福祉に関する法律"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine24.Location = New System.Drawing.Point(25, 456)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine24.TabIndex = 2520
        Me.JalnorexLine24.TabStop = False
        '
        'lblShakaiHokenGenbakuHibakushaEngo2
        '
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenGenbakuHibakushaEngo2.Appearance = Appearance82
        Me.lblShakaiHokenGenbakuHibakushaEngo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenGenbakuHibakushaEngo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenGenbakuHibakushaEngo2.JustifyFull = True
        Me.lblShakaiHokenGenbakuHibakushaEngo2.Location = New System.Drawing.Point(29, 406)
        Me.lblShakaiHokenGenbakuHibakushaEngo2.Name = "lblShakaiHokenGenbakuHibakushaEngo2"
        Me.lblShakaiHokenGenbakuHibakushaEngo2.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenGenbakuHibakushaEngo2.TabIndex = 2555
        Me.lblShakaiHokenGenbakuHibakushaEngo2.Text = "援護に関する法律"
        '
        'lblShakaiHokenBoeishoShokuinKyuyo2
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.Appearance = Appearance24
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.JustifyFull = True
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.Location = New System.Drawing.Point(29, 196)
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.Name = "lblShakaiHokenBoeishoShokuinKyuyo2"
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.TabIndex = 2554
        Me.lblShakaiHokenBoeishoShokuinKyuyo2.Text = "関する法律"
        '
        'lblShakaiHokenKoreishaIryoKakuho2
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKoreishaIryoKakuho2.Appearance = Appearance25
        Me.lblShakaiHokenKoreishaIryoKakuho2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKoreishaIryoKakuho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKoreishaIryoKakuho2.JustifyFull = True
        Me.lblShakaiHokenKoreishaIryoKakuho2.Location = New System.Drawing.Point(29, 91)
        Me.lblShakaiHokenKoreishaIryoKakuho2.Name = "lblShakaiHokenKoreishaIryoKakuho2"
        Me.lblShakaiHokenKoreishaIryoKakuho2.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenKoreishaIryoKakuho2.TabIndex = 2553
        Me.lblShakaiHokenKoreishaIryoKakuho2.Text = "確保に関する法律"
        '
        'lblShakaiHokenKei1
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKei1.Appearance = Appearance26
        Me.lblShakaiHokenKei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKei1.JustifyFull = True
        Me.lblShakaiHokenKei1.Location = New System.Drawing.Point(29, 782)
        Me.lblShakaiHokenKei1.Name = "lblShakaiHokenKei1"
        Me.lblShakaiHokenKei1.Size = New System.Drawing.Size(164, 16)
        Me.lblShakaiHokenKei1.TabIndex = 2552
        Me.lblShakaiHokenKei1.Text = "計（上記の(5)欄へ)"
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine70.Location = New System.Drawing.Point(25, 772)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine70.TabIndex = 2550
        Me.JalnorexLine70.TabStop = False
        '
        'txtShakaiHokenKingaku
        '
        Me.txtShakaiHokenKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShakaiHokenKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKingaku.Location = New System.Drawing.Point(277, 745)
        Me.txtShakaiHokenKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenKingaku.Name = "txtShakaiHokenKingaku"
        Me.txtShakaiHokenKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShakaiHokenKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenKingaku.TabIndex = 33
        Me.txtShakaiHokenKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenKingaku.Value = Nothing
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine11.Location = New System.Drawing.Point(25, 737)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine11.TabIndex = 2546
        Me.JalnorexLine11.TabStop = False
        '
        'lblShakaiHokenNanbyoKanja1
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenNanbyoKanja1.Appearance = Appearance27
        Me.lblShakaiHokenNanbyoKanja1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenNanbyoKanja1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenNanbyoKanja1.JustifyFull = True
        Me.lblShakaiHokenNanbyoKanja1.Location = New System.Drawing.Point(29, 705)
        Me.lblShakaiHokenNanbyoKanja1.Name = "lblShakaiHokenNanbyoKanja1"
        Me.lblShakaiHokenNanbyoKanja1.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenNanbyoKanja1.TabIndex = 2545
        Me.lblShakaiHokenNanbyoKanja1.Text = "難病の患者に対する"
        '
        'txtShakaiHokenNanbyoKanja
        '
        Me.txtShakaiHokenNanbyoKanja.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenNanbyoKanja.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShakaiHokenNanbyoKanja.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenNanbyoKanja.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenNanbyoKanja.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenNanbyoKanja.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenNanbyoKanja.Location = New System.Drawing.Point(277, 710)
        Me.txtShakaiHokenNanbyoKanja.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenNanbyoKanja.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenNanbyoKanja.Name = "txtShakaiHokenNanbyoKanja"
        Me.txtShakaiHokenNanbyoKanja.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShakaiHokenNanbyoKanja.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenNanbyoKanja.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenNanbyoKanja.TabIndex = 31
        Me.txtShakaiHokenNanbyoKanja.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenNanbyoKanja.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenNanbyoKanja.Value = Nothing
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine16.Location = New System.Drawing.Point(25, 702)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine16.TabIndex = 2543
        Me.JalnorexLine16.TabStop = False
        '
        'lblShakaiHokenShogaishaNichijoseikatsu1
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.Appearance = Appearance28
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.JustifyFull = True
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.Location = New System.Drawing.Point(29, 670)
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.Name = "lblShakaiHokenShogaishaNichijoseikatsu1"
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.TabIndex = 2542
        Me.lblShakaiHokenShogaishaNichijoseikatsu1.Text = "障害者の日常生活及び社会生活を"
        '
        'txtShakaiHokenShogaishaNichijoseikatsu
        '
        Me.txtShakaiHokenShogaishaNichijoseikatsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenShogaishaNichijoseikatsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShakaiHokenShogaishaNichijoseikatsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenShogaishaNichijoseikatsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenShogaishaNichijoseikatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenShogaishaNichijoseikatsu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenShogaishaNichijoseikatsu.Location = New System.Drawing.Point(277, 675)
        Me.txtShakaiHokenShogaishaNichijoseikatsu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenShogaishaNichijoseikatsu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenShogaishaNichijoseikatsu.Name = "txtShakaiHokenShogaishaNichijoseikatsu"
        Me.txtShakaiHokenShogaishaNichijoseikatsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShakaiHokenShogaishaNichijoseikatsu.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenShogaishaNichijoseikatsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenShogaishaNichijoseikatsu.TabIndex = 30
        Me.txtShakaiHokenShogaishaNichijoseikatsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenShogaishaNichijoseikatsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenShogaishaNichijoseikatsu.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine18.Location = New System.Drawing.Point(25, 667)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine18.TabIndex = 2540
        Me.JalnorexLine18.TabStop = False
        '
        'lblShakaiHokenKaigoHoken
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKaigoHoken.Appearance = Appearance29
        Me.lblShakaiHokenKaigoHoken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKaigoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKaigoHoken.JustifyFull = True
        Me.lblShakaiHokenKaigoHoken.Location = New System.Drawing.Point(29, 642)
        Me.lblShakaiHokenKaigoHoken.Name = "lblShakaiHokenKaigoHoken"
        Me.lblShakaiHokenKaigoHoken.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenKaigoHoken.TabIndex = 2539
        Me.lblShakaiHokenKaigoHoken.Text = "介護保険法"
        '
        'txtShakaiHokenKaigoHoken
        '
        Me.txtShakaiHokenKaigoHoken.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenKaigoHoken.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShakaiHokenKaigoHoken.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKaigoHoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenKaigoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenKaigoHoken.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKaigoHoken.Location = New System.Drawing.Point(277, 640)
        Me.txtShakaiHokenKaigoHoken.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenKaigoHoken.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenKaigoHoken.Name = "txtShakaiHokenKaigoHoken"
        Me.txtShakaiHokenKaigoHoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShakaiHokenKaigoHoken.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenKaigoHoken.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenKaigoHoken.TabIndex = 29
        Me.txtShakaiHokenKaigoHoken.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenKaigoHoken.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenKaigoHoken.Value = Nothing
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine19.Location = New System.Drawing.Point(25, 632)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine19.TabIndex = 2537
        Me.JalnorexLine19.TabStop = False
        '
        'lblShakaiHokenShinshinSoshitsu1
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenShinshinSoshitsu1.Appearance = Appearance30
        Me.lblShakaiHokenShinshinSoshitsu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenShinshinSoshitsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenShinshinSoshitsu1.JustifyFull = True
        Me.lblShakaiHokenShinshinSoshitsu1.Location = New System.Drawing.Point(29, 600)
        Me.lblShakaiHokenShinshinSoshitsu1.Name = "lblShakaiHokenShinshinSoshitsu1"
        Me.lblShakaiHokenShinshinSoshitsu1.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenShinshinSoshitsu1.TabIndex = 2536
        Me.lblShakaiHokenShinshinSoshitsu1.Text = "心神喪失等の状態で重大な他害行為を行"
        '
        'txtShakaiHokenShinshinSoshitsu
        '
        Me.txtShakaiHokenShinshinSoshitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenShinshinSoshitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShakaiHokenShinshinSoshitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenShinshinSoshitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenShinshinSoshitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenShinshinSoshitsu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenShinshinSoshitsu.Location = New System.Drawing.Point(277, 605)
        Me.txtShakaiHokenShinshinSoshitsu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenShinshinSoshitsu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenShinshinSoshitsu.Name = "txtShakaiHokenShinshinSoshitsu"
        Me.txtShakaiHokenShinshinSoshitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShakaiHokenShinshinSoshitsu.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenShinshinSoshitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenShinshinSoshitsu.TabIndex = 28
        Me.txtShakaiHokenShinshinSoshitsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenShinshinSoshitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenShinshinSoshitsu.Value = Nothing
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine20.Location = New System.Drawing.Point(25, 597)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine20.TabIndex = 2533
        Me.JalnorexLine20.TabStop = False
        '
        'lblShakaiHokenKansenYobo1
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKansenYobo1.Appearance = Appearance31
        Me.lblShakaiHokenKansenYobo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKansenYobo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKansenYobo1.JustifyFull = True
        Me.lblShakaiHokenKansenYobo1.Location = New System.Drawing.Point(29, 565)
        Me.lblShakaiHokenKansenYobo1.Name = "lblShakaiHokenKansenYobo1"
        Me.lblShakaiHokenKansenYobo1.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenKansenYobo1.TabIndex = 2532
        Me.lblShakaiHokenKansenYobo1.Text = "感染症の予防及び感染症の患"
        '
        'txtShakaiHokenKansenYobo
        '
        Me.txtShakaiHokenKansenYobo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenKansenYobo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShakaiHokenKansenYobo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKansenYobo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenKansenYobo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenKansenYobo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKansenYobo.Location = New System.Drawing.Point(277, 570)
        Me.txtShakaiHokenKansenYobo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenKansenYobo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenKansenYobo.Name = "txtShakaiHokenKansenYobo"
        Me.txtShakaiHokenKansenYobo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShakaiHokenKansenYobo.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenKansenYobo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenKansenYobo.TabIndex = 27
        Me.txtShakaiHokenKansenYobo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenKansenYobo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenKansenYobo.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine21.Location = New System.Drawing.Point(25, 562)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine21.TabIndex = 2530
        Me.JalnorexLine21.TabStop = False
        '
        'lblShakaiHokenMayakuTorishimari
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenMayakuTorishimari.Appearance = Appearance32
        Me.lblShakaiHokenMayakuTorishimari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenMayakuTorishimari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenMayakuTorishimari.JustifyFull = True
        Me.lblShakaiHokenMayakuTorishimari.Location = New System.Drawing.Point(29, 537)
        Me.lblShakaiHokenMayakuTorishimari.Name = "lblShakaiHokenMayakuTorishimari"
        Me.lblShakaiHokenMayakuTorishimari.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenMayakuTorishimari.TabIndex = 2529
        Me.lblShakaiHokenMayakuTorishimari.Text = "麻薬及び向精神薬取締法"
        '
        'txtShakaiHokenMayakuTorishimari
        '
        Me.txtShakaiHokenMayakuTorishimari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenMayakuTorishimari.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShakaiHokenMayakuTorishimari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenMayakuTorishimari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenMayakuTorishimari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenMayakuTorishimari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenMayakuTorishimari.Location = New System.Drawing.Point(277, 535)
        Me.txtShakaiHokenMayakuTorishimari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenMayakuTorishimari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenMayakuTorishimari.Name = "txtShakaiHokenMayakuTorishimari"
        Me.txtShakaiHokenMayakuTorishimari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShakaiHokenMayakuTorishimari.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenMayakuTorishimari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenMayakuTorishimari.TabIndex = 26
        Me.txtShakaiHokenMayakuTorishimari.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenMayakuTorishimari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenMayakuTorishimari.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon_
        Me.JalnorexLine22.Location = New System.Drawing.Point(25, 527)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine22.TabIndex = 2527
        Me.JalnorexLine22.TabStop = False
        '
        'lblShakaiHokenSeishinHoken1
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenSeishinHoken1.Appearance = Appearance33
        Me.lblShakaiHokenSeishinHoken1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenSeishinHoken1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenSeishinHoken1.JustifyFull = True
        Me.lblShakaiHokenSeishinHoken1.Location = New System.Drawing.Point(29, 495)
        Me.lblShakaiHokenSeishinHoken1.Name = "lblShakaiHokenSeishinHoken1"
        Me.lblShakaiHokenSeishinHoken1.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenSeishinHoken1.TabIndex = 2526
        Me.lblShakaiHokenSeishinHoken1.Text = "精神保健及び精神障害者"
        '
        'txtShakaiHokenSeishinHoken
        '
        Me.txtShakaiHokenSeishinHoken.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenSeishinHoken.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShakaiHokenSeishinHoken.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenSeishinHoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaiHokenSeishinHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenSeishinHoken.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenSeishinHoken.Location = New System.Drawing.Point(277, 500)
        Me.txtShakaiHokenSeishinHoken.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenSeishinHoken.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenSeishinHoken.Name = "txtShakaiHokenSeishinHoken"
        Me.txtShakaiHokenSeishinHoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.UpdateText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShakaiHokenSeishinHoken.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenSeishinHoken.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)

    End Sub
End Class
