Partial Class frmHtsSaigaiKampuSeikyu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase


    '''<summary>
    '''デザイナーサポートに必要なメソッドです。このメソッドの内容をコード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim JalnorexLabelAppearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSaigaiKessonKingaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        '
        'lblSaigaiKessonKingaku
        '
        JalnorexLabelAppearance11.TextHAlignAsString = "Center"
        JalnorexLabelAppearance11.TextVAlignAsString = "Middle"
        lblSaigaiKessonKingaku.Appearance = JalnorexLabelAppearance11
        lblSaigaiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSaigaiKessonKingaku.JustifyFull = True
        lblSaigaiKessonKingaku.Location = New System.Drawing.Point(67, 547)
        lblSaigaiKessonKingaku.Name = "lblSaigaiKessonKingaku"
        lblSaigaiKessonKingaku.Size = New System.Drawing.Size(287, 16)
        lblSaigaiKessonKingaku.TabIndex = 0
        lblSaigaiKessonKingaku.Text = "災害損失欠損金額"
        '
        'lblPage2
        '
        Me.lblPage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPage2.Location = New System.Drawing.Point(651, 7)
        Me.lblPage2.Name = "lblPage2"
        Me.lblPage2.Size = New System.Drawing.Size(26, 16)
        Me.lblPage2.TabIndex = 98
        Me.lblPage2.Text = "/"
        '
        'lblPage
        '
        Me.lblPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblPage.Location = New System.Drawing.Point(672, 7)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(27, 16)
        Me.lblPage.TabIndex = 97
        Me.lblPage.Text = "2"
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.Controls.Add(Me.lblEtaxKampukinTuchiKbn)
        Me.pnlBase.Controls.Add(Me.chkEtaxKampukinTuchiKbn)
        Me.pnlBase.Controls.Add(Me.lblSeiriNumber)
        Me.pnlBase.Controls.Add(Me.JalnorexLine57)
        Me.pnlBase.Controls.Add(Me.JalnorexLine63)
        Me.pnlBase.Controls.Add(Me.JalnorexLine100)
        Me.pnlBase.Controls.Add(Me.JalnorexLine53)
        Me.pnlBase.Controls.Add(Me.JalnorexLine55)
        Me.pnlBase.Controls.Add(Me.JalnorexLine56)
        Me.pnlBase.Controls.Add(Me.JalnorexLine58)
        Me.pnlBase.Controls.Add(Me.JalnorexLine60)
        Me.pnlBase.Controls.Add(Me.pnlZeirishi)
        Me.pnlBase.Controls.Add(Me.JalnorexLine72)
        Me.pnlBase.Controls.Add(Me.pnlHead)
        Me.pnlBase.Controls.Add(Me.pnlHtsSaigaiKampuSeikyu)
        Me.pnlBase.Location = New System.Drawing.Point(3, 32)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(827, 472)
        Me.pnlBase.TabIndex = 0
        '
        'lblEtaxKampukinTuchiKbn
        '
        JalnorexLabelAppearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        JalnorexLabelAppearance12.ForeColor = System.Drawing.Color.Blue
        JalnorexLabelAppearance12.TextVAlignAsString = "Middle"
        Me.lblEtaxKampukinTuchiKbn.Appearance = JalnorexLabelAppearance12
        Me.lblEtaxKampukinTuchiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEtaxKampukinTuchiKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEtaxKampukinTuchiKbn.JustifyPaddingLeft = 1
        Me.lblEtaxKampukinTuchiKbn.JustifyPaddingRight = 1
        Me.lblEtaxKampukinTuchiKbn.Location = New System.Drawing.Point(426, 1246)
        Me.lblEtaxKampukinTuchiKbn.Name = "lblEtaxKampukinTuchiKbn"
        Me.lblEtaxKampukinTuchiKbn.Size = New System.Drawing.Size(340, 20)
        Me.lblEtaxKampukinTuchiKbn.TabIndex = 0
        Me.lblEtaxKampukinTuchiKbn.Text = "選択した場合、書面発行されません。"
        '
        'chkEtaxKampukinTuchiKbn
        '
        Me.chkEtaxKampukinTuchiKbn.Location = New System.Drawing.Point(25, 1246)
        Me.chkEtaxKampukinTuchiKbn.Name = "chkEtaxKampukinTuchiKbn"
        Me.chkEtaxKampukinTuchiKbn.Size = New System.Drawing.Size(400, 20)
        Me.chkEtaxKampukinTuchiKbn.TabIndex = 38
        Me.chkEtaxKampukinTuchiKbn.Text = "還付金振込に係る通知について、e-Taxによる通知を希望する"
        '
        'lblSeiriNumber
        '
        JalnorexLabelAppearance10.TextHAlignAsString = "Left"
        JalnorexLabelAppearance10.TextVAlignAsString = "Middle"
        Me.lblSeiriNumber.Appearance = JalnorexLabelAppearance10
        Me.lblSeiriNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriNumber.JustifyFull = True
        Me.lblSeiriNumber.Location = New System.Drawing.Point(526, 4)
        Me.lblSeiriNumber.Name = "lblSeiriNumber"
        Me.lblSeiriNumber.Size = New System.Drawing.Size(130, 28)
        Me.lblSeiriNumber.TabIndex = 1
        Me.lblSeiriNumber.Text = "※整理番号"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.LineWidth = 2
        Me.JalnorexLine57.Location = New System.Drawing.Point(520, 0)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(2, 66)
        Me.JalnorexLine57.TabIndex = 0
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(520, 65)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(288, 1)
        Me.JalnorexLine63.TabIndex = 0
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine100.LineWidth = 2
        Me.JalnorexLine100.Location = New System.Drawing.Point(1, 1160)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine100.TabIndex = 0
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 1241)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(810, 2)
        Me.JalnorexLine53.TabIndex = 0
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.LineWidth = 2
        Me.JalnorexLine55.Location = New System.Drawing.Point(808, 1185)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(2, 56)
        Me.JalnorexLine55.TabIndex = 0
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 1185)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 56)
        Me.JalnorexLine56.TabIndex = 0
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.LineWidth = 2
        Me.JalnorexLine58.Location = New System.Drawing.Point(807, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(2, 1160)
        Me.JalnorexLine58.TabIndex = 0
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.LineWidth = 2
        Me.JalnorexLine60.Location = New System.Drawing.Point(520, 0)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(288, 2)
        Me.JalnorexLine60.TabIndex = 0
        Me.JalnorexLine60.TabStop = False
        '
        'pnlZeirishi
        '
        Me.pnlZeirishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlZeirishi.Controls.Add(Me.txtJimushoName)
        Me.pnlZeirishi.Controls.Add(Me.JalnorexLine99)
        Me.pnlZeirishi.Controls.Add(Me.lblZeirishiName)
        Me.pnlZeirishi.Controls.Add(Me.txtZeirishiName)
        Me.pnlZeirishi.Location = New System.Drawing.Point(1, 1187)
        Me.pnlZeirishi.Name = "pnlZeirishi"
        Me.pnlZeirishi.Size = New System.Drawing.Size(808, 56)
        Me.pnlZeirishi.TabIndex = 3
        '
        'txtJimushoName
        '
        Me.txtJimushoName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Right], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(256, 8)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PriorControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(328, 20)
        Me.txtJimushoName.TabIndex = 36
        Me.txtJimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine99.Location = New System.Drawing.Point(168, 0)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine99.TabIndex = 0
        Me.JalnorexLine99.TabStop = False
        '
        'lblZeirishiName
        '
        JalnorexLabelAppearance9.TextHAlignAsString = "Left"
        JalnorexLabelAppearance9.TextVAlignAsString = "Middle"
        Me.lblZeirishiName.Appearance = JalnorexLabelAppearance9
        Me.lblZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName.JustifyFull = True
        Me.lblZeirishiName.Location = New System.Drawing.Point(8, 21)
        Me.lblZeirishiName.Name = "lblZeirishiName"
        Me.lblZeirishiName.Size = New System.Drawing.Size(152, 14)
        Me.lblZeirishiName.TabIndex = 0
        Me.lblZeirishiName.Text = "税理士署名"
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Right], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(256, 29)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PriorControl})
        Me.txtZeirishiName.Size = New System.Drawing.Size(328, 20)
        Me.txtZeirishiName.TabIndex = 37
        Me.txtZeirishiName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.LineWidth = 2
        Me.JalnorexLine72.Location = New System.Drawing.Point(0, 1185)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine72.TabIndex = 0
        Me.JalnorexLine72.TabStop = False
        '
        'pnlHead
        '
        Me.pnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHead.Controls.Add(Me.JalnorexLine62)
        Me.pnlHead.Controls.Add(Me.txtSeiriNumber)
        Me.pnlHead.Controls.Add(Me.lblRenketsuSeiriNumber)
        Me.pnlHead.Controls.Add(Me.JalnorexLine61)
        Me.pnlHead.Location = New System.Drawing.Point(520, 0)
        Me.pnlHead.Name = "pnlHead"
        Me.pnlHead.Size = New System.Drawing.Size(288, 66)
        Me.pnlHead.TabIndex = 1
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(136, 0)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 70)
        Me.JalnorexLine62.TabIndex = 0
        Me.JalnorexLine62.TabStop = False
        '
        'txtSeiriNumber
        '
        Me.txtSeiriNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Right], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtSeiriNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtSeiriNumber.Location = New System.Drawing.Point(168, 8)
        Me.txtSeiriNumber.MaxLength = 8
        Me.txtSeiriNumber.Name = "txtSeiriNumber"
        Me.txtSeiriNumber.ReadOnly = True
        Me.txtSeiriNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PriorControl})
        Me.txtSeiriNumber.Size = New System.Drawing.Size(91, 21)
        Me.txtSeiriNumber.TabIndex = 0
        Me.txtSeiriNumber.TabStop = False
        Me.txtSeiriNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSeiriNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblRenketsuSeiriNumber
        '
        JalnorexLabelAppearance8.TextHAlignAsString = "Left"
        JalnorexLabelAppearance8.TextVAlignAsString = "Middle"
        Me.lblRenketsuSeiriNumber.Appearance = JalnorexLabelAppearance8
        Me.lblRenketsuSeiriNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuSeiriNumber.JustifyFull = True
        Me.lblRenketsuSeiriNumber.Location = New System.Drawing.Point(5, 37)
        Me.lblRenketsuSeiriNumber.Name = "lblRenketsuSeiriNumber"
        Me.lblRenketsuSeiriNumber.Size = New System.Drawing.Size(131, 23)
        Me.lblRenketsuSeiriNumber.TabIndex = 0
        Me.lblRenketsuSeiriNumber.Text = "※連結グループ整理番号"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(0, 32)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(288, 1)
        Me.JalnorexLine61.TabIndex = 0
        Me.JalnorexLine61.TabStop = False
        '
        'pnlHtsSaigaiKampuSeikyu
        '
        Me.pnlHtsSaigaiKampuSeikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.cboKampuKinyuYokinShurui)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine103)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine70)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.pnlZeihoOld)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtSaigaiShosai)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSaigaiShosai)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSaigaiDate)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtSaigaiDate)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtHojinZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtSashihikiHojinZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtSashihikiShotokuKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtZeimushoName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuJigyoNendoFrom)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuJigyoNendoTo)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtShinkokushoKbn)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtSaigaiKessonKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtSaigaiKessonNendoTo)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtSaigaiKessonNendoFrom)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.btnDaihyoshaAddressFromZip)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.btnNozeichiAddressFromZip)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKurimodoshiSaigaiKessonKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKinyuBank3)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKinyuBank2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuKinyuYubinName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKinyuYubinName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuKinyuYuchoNumber)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHyphen)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuKinyuYuchoSign)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKinyuYubinChokinNumber)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuYubinMadoguchi)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuYubinChokin)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.btnInyo)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKinyuYokinShurui)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine66)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKinyuKozaNumber)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuKinyuKozaNumber)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.cboKampuKinyuShitenKbn)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.cboKampuKinyuBankKbn)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuKinyuShitenName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKampuKinyuBankName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKinyuYokin)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKinyuBank1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine67)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblLeaseTorimodoshiZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKurimodoshiSaigaiKessonKingaku2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKesson5)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKesson4)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine68)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblShinkokushoKbn)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine69)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtHojinNumber)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHojinNumber)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine71)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblNozeichiAddress)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine73)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine74)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine75)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuJigyoNendo2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSaigaiKessonNendo2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.btnAddressSearch2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.btnAddressSearch1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtTel)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblTel)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHojinZei4)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHojinZei3)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHojinZei2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblShotoku4)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine76)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblShotoku3)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblShotoku2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKesson3)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKesson2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtShinkokushoDate)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblShinkokushoDate)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtLimitDate)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblLimitDate)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine77)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKiKampuZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtTochiJotoZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtLeaseTorimodoshiZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKakuteiHojinZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKasoKeiriKojoZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKojoZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtShitoHitokuZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtKiKurimodoshiKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtShotokuKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine78)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban15)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSashihikiHojinZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKiKampuZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHojinZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblTochiJotoZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblShitoHitokuZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKojoZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKasoKeiriKojoZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKakuteiHojinZeigaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban14)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban13)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban12)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban11)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban10)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban9)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban8)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban7)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban6)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine79)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine80)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine81)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine82)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine83)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHojinZei1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine84)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine85)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine86)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine87)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSashihikiShotokuKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKiKurimodoshiKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblShotokuKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban5)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban4)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine88)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban3)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine89)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblShotoku1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine90)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKesson1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKoban1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKurimodoshiSaigaiKessonKingaku1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(lblSaigaiKessonKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine91)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine92)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine93)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine94)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKingaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSeikyuGaku)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKubun)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine95)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine96)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuJigyoNendoTo)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuJigyoNendoFrom)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine97)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKampuJigyoNendo1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSaigaiKessonNendoTo)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSaigaiKessonNendoFrom)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine98)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine101)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine102)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSaigaiKessonNendo1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKi)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblZeiho)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtJigyoShumokuName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblJigyoShumokuName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtDaihyoshaAddress2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtDaihyoshaAddress1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtDaihyoshaZip)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblDaihyoshaZip)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblDaihyoshaAddress)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtDaihyoshaName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtDaihyoshaFurigana)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblDaihyoshaName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblDaihyoshaFurigana)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtNozeichiAddress2)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtNozeichiAddress1)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtNozeichiZip)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblNozeichiZip)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtHojinName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.txtHojinFurigana)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblZeimushocho)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHojinName)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblHojinFurigana)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine104)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine105)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine106)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.JalnorexLine107)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblSeikyuGakuYen)
        Me.pnlHtsSaigaiKampuSeikyu.Controls.Add(Me.lblKingakuYen)
        Me.pnlHtsSaigaiKampuSeikyu.Location = New System.Drawing.Point(0, 65)
        Me.pnlHtsSaigaiKampuSeikyu.Name = "pnlHtsSaigaiKampuSeikyu"
        Me.pnlHtsSaigaiKampuSeikyu.Size = New System.Drawing.Size(808, 1096)
        Me.pnlHtsSaigaiKampuSeikyu.TabIndex = 2
        '
        'cboKampuKinyuYokinShurui
        '
        Me.cboKampuKinyuYokinShurui.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.cboKampuKinyuYokinShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKampuKinyuYokinShurui.HighlightText = GrapeCity.Win.Input.HighlightText.[True]
        Me.cboKampuKinyuYokinShurui.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKampuKinyuYokinShurui.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "納税準備", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貯蓄", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKampuKinyuYokinShurui.Location = New System.Drawing.Point(148, 1058)
        Me.cboKampuKinyuYokinShurui.MaxLength = 8
        Me.cboKampuKinyuYokinShurui.MenuCenterEnabled = True
        Me.cboKampuKinyuYokinShurui.MenuLeftEnabled = True
        Me.cboKampuKinyuYokinShurui.MenuRightEnabled = True
        Me.cboKampuKinyuYokinShurui.Name = "cboKampuKinyuYokinShurui"
        Me.cboKampuKinyuYokinShurui.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PriorControl})
        Me.cboKampuKinyuYokinShurui.Size = New System.Drawing.Size(72, 20)
        Me.cboKampuKinyuYokinShurui.TabIndex = 2415
        Me.cboKampuKinyuYokinShurui.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKampuKinyuYokinShurui.Value = ""
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine103.Location = New System.Drawing.Point(2, 403)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine103.TabIndex = 0
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine70.LineWidth = 2
        Me.JalnorexLine70.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(2, 1096)
        Me.JalnorexLine70.TabIndex = 0
        Me.JalnorexLine70.TabStop = False
        '
        'pnlZeihoOld
        '
        Me.pnlZeihoOld.Controls.Add(Me.lblZeihoOld3)
        Me.pnlZeihoOld.Controls.Add(Me.lblZeihoOld2)
    End Sub

End Class
