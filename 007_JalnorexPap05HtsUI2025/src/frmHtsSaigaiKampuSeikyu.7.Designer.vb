Partial Class frmHtsSaigaiKampuSeikyu
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtDaihyoshaAddress1
        '
        Me.txtDaihyoshaAddress1.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaAddress1.TabIndex = 10
        Me.txtDaihyoshaAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtDaihyoshaZip
        '
        Me.txtDaihyoshaZip.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtDaihyoshaZip.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard3D
        Me.txtDaihyoshaZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaZip.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.txtDaihyoshaZip.Location = New System.Drawing.Point(490, 238)
        Me.txtDaihyoshaZip.Name = "txtDaihyoshaZip"
        Me.txtDaihyoshaZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDaihyoshaZip.ReadOnly = True
        Me.txtDaihyoshaZip.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaZip.Size = New System.Drawing.Size(72, 20)
        Me.txtDaihyoshaZip.TabIndex = 9
        Me.txtDaihyoshaZip.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDaihyoshaZip.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtDaihyoshaZip.Value = ""
        '
        'lblDaihyoshaZip
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        lblDaihyoshaZip.Appearance = appearance1
        Me.lblDaihyoshaZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaZip.Location = New System.Drawing.Point(471, 239)
        Me.lblDaihyoshaZip.Name = "lblDaihyoshaZip"
        Me.lblDaihyoshaZip.Size = New System.Drawing.Size(16, 16)
        Me.lblDaihyoshaZip.TabIndex = 0
        Me.lblDaihyoshaZip.Text = "〒"
        '
        'lblDaihyoshaAddress
        '
        appearance2.TextHAlignAsString = "Left"
        appearance2.TextVAlignAsString = "Middle"
        lblDaihyoshaAddress.Appearance = appearance2
        Me.lblDaihyoshaAddress.JustifyFull = True
        Me.lblDaihyoshaAddress.Location = New System.Drawing.Point(340, 239)
        Me.lblDaihyoshaAddress.Name = "lblDaihyoshaAddress"
        Me.lblDaihyoshaAddress.Size = New System.Drawing.Size(120, 70)
        Me.lblDaihyoshaAddress.TabIndex = 0
        Me.lblDaihyoshaAddress.Text = "代表者住所"
        '
        'txtDaihyoshaName
        '
        Me.txtDaihyoshaName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard3D
        Me.txtDaihyoshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaName.Location = New System.Drawing.Point(472, 207)
        Me.txtDaihyoshaName.MaxLength = 36
        Me.txtDaihyoshaName.Name = "txtDaihyoshaName"
        Me.txtDaihyoshaName.ReadOnly = True
        Me.txtDaihyoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaName.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaName.TabIndex = 8
        Me.txtDaihyoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtDaihyoshaFurigana
        '
        Me.txtDaihyoshaFurigana.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard3D
        Me.txtDaihyoshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoshaFurigana.Location = New System.Drawing.Point(472, 183)
        Me.txtDaihyoshaFurigana.MaxLength = 36
        Me.txtDaihyoshaFurigana.Name = "txtDaihyoshaFurigana"
        Me.txtDaihyoshaFurigana.ReadOnly = True
        Me.txtDaihyoshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaFurigana.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaFurigana.TabIndex = 7
        Me.txtDaihyoshaFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblDaihyoshaName
        '
        appearance3.TextHAlignAsString = "Left"
        appearance3.TextVAlignAsString = "Middle"
        lblDaihyoshaName.Appearance = appearance3
        Me.lblDaihyoshaName.JustifyFull = True
        Me.lblDaihyoshaName.Location = New System.Drawing.Point(340, 209)
        Me.lblDaihyoshaName.Name = "lblDaihyoshaName"
        Me.lblDaihyoshaName.Size = New System.Drawing.Size(119, 16)
        Me.lblDaihyoshaName.TabIndex = 0
        Me.lblDaihyoshaName.Text = "代表者氏名"
        '
        'lblDaihyoshaFurigana
        '
        Me.lblDaihyoshaFurigana.JustifyFull = True
        Me.lblDaihyoshaFurigana.Location = New System.Drawing.Point(340, 185)
        Me.lblDaihyoshaFurigana.Name = "lblDaihyoshaFurigana"
        Me.lblDaihyoshaFurigana.Size = New System.Drawing.Size(120, 18)
        Me.lblDaihyoshaFurigana.TabIndex = 0
        Me.lblDaihyoshaFurigana.Text = " （フリガナ） "
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard3D
        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(472, 48)
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(328, 20)
        Me.txtNozeichiAddress2.TabIndex = 3
        Me.txtNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtNozeichiAddress1
        '
        Me.txtNozeichiAddress1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard3D
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(472, 29)
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(328, 20)
        Me.txtNozeichiAddress1.TabIndex = 2
        Me.txtNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtNozeichiZip
        '
        Me.txtNozeichiZip.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNozeichiZip.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard3D
        Me.txtNozeichiZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiZip.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.txtNozeichiZip.Location = New System.Drawing.Point(490, 6)
        Me.txtNozeichiZip.Name = "txtNozeichiZip"
        Me.txtNozeichiZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNozeichiZip.ReadOnly = True
        Me.txtNozeichiZip.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiZip.Size = New System.Drawing.Size(72, 20)
        Me.txtNozeichiZip.TabIndex = 1
        Me.txtNozeichiZip.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNozeichiZip.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNozeichiZip.Value = ""
        '
        'lblNozeichiZip
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        lblNozeichiZip.Appearance = appearance4
        Me.lblNozeichiZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiZip.Location = New System.Drawing.Point(471, 5)
        Me.lblNozeichiZip.Name = "lblNozeichiZip"
        Me.lblNozeichiZip.Size = New System.Drawing.Size(16, 16)
        Me.lblNozeichiZip.TabIndex = 0
        Me.lblNozeichiZip.Text = "〒"
        '
        'txtHojinName
        '
        Me.txtHojinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard3D
        Me.txtHojinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinName.Location = New System.Drawing.Point(472, 122)
        Me.txtHojinName.MaxLength = 40
        Me.txtHojinName.Name = "txtHojinName"
        Me.txtHojinName.ReadOnly = True
        Me.txtHojinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinName.Size = New System.Drawing.Size(328, 20)
        Me.txtHojinName.TabIndex = 6
        Me.txtHojinName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtHojinFurigana
        '
        Me.txtHojinFurigana.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard3D
        Me.txtHojinFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHojinFurigana.Location = New System.Drawing.Point(472, 98)
        Me.txtHojinFurigana.MaxLength = 40
        Me.txtHojinFurigana.Name = "txtHojinFurigana"
        Me.txtHojinFurigana.ReadOnly = True
        Me.txtHojinFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinFurigana.Size = New System.Drawing.Size(328, 20)
        Me.txtHojinFurigana.TabIndex = 5
        Me.txtHojinFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblZeimushocho
        '
        appearance5.TextHAlignAsString = "Left"
        appearance5.TextVAlignAsString = "Middle"
        lblZeimushocho.Appearance = appearance5
        Me.lblZeimushocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushocho.Location = New System.Drawing.Point(224, 264)
        Me.lblZeimushocho.Name = "lblZeimushocho"
        Me.lblZeimushocho.Size = New System.Drawing.Size(88, 23)
        Me.lblZeimushocho.TabIndex = 0
        Me.lblZeimushocho.Text = "税務署長殿"
        '
        'lblHojinName
        '
        appearance6.TextHAlignAsString = "Left"
        appearance6.TextVAlignAsString = "Middle"
        lblHojinName.Appearance = appearance6
        Me.lblHojinName.JustifyFull = True
        Me.lblHojinName.Location = New System.Drawing.Point(340, 119)
        Me.lblHojinName.Name = "lblHojinName"
        Me.lblHojinName.Size = New System.Drawing.Size(119, 24)
        Me.lblHojinName.TabIndex = 0
        Me.lblHojinName.Text = "法人名等"
        '
        'lblHojinFurigana
        '
        Me.lblHojinFurigana.JustifyFull = True
        Me.lblHojinFurigana.Location = New System.Drawing.Point(339, 100)
        Me.lblHojinFurigana.Name = "lblHojinFurigana"
        Me.lblHojinFurigana.Size = New System.Drawing.Size(119, 16)
        Me.lblHojinFurigana.TabIndex = 0
        Me.lblHojinFurigana.Text = " （フリガナ） "
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine104.Location = New System.Drawing.Point(336, 144)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine104.TabIndex = 0
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine105.Location = New System.Drawing.Point(462, 0)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(1, 348)
        Me.JalnorexLine105.TabIndex = 0
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine106.Location = New System.Drawing.Point(336, 0)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(1, 348)
        Me.JalnorexLine106.TabIndex = 0
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine107.LineWidth = 2
        Me.JalnorexLine107.Location = New System.Drawing.Point(2, 347)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(806, 2)
        Me.JalnorexLine107.TabIndex = 0
        Me.JalnorexLine107.TabStop = False
        '
        'lblSeikyuGakuYen
        '
        Me.lblSeikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        lblSeikyuGakuYen.Appearance = appearance7
        Me.lblSeikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuGakuYen.Location = New System.Drawing.Point(591, 546)
        Me.lblSeikyuGakuYen.Name = "lblSeikyuGakuYen"
        Me.lblSeikyuGakuYen.Size = New System.Drawing.Size(15, 16)
        Me.lblSeikyuGakuYen.TabIndex = 2412
        Me.lblSeikyuGakuYen.Text = "円"
        '
        'lblKingakuYen
        '
        Me.lblKingakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        lblKingakuYen.Appearance = appearance8
        Me.lblKingakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingakuYen.Location = New System.Drawing.Point(790, 546)
        Me.lblKingakuYen.Name = "lblKingakuYen"
        Me.lblKingakuYen.Size = New System.Drawing.Size(15, 16)
        Me.lblKingakuYen.TabIndex = 2413
        Me.lblKingakuYen.Text = "円"
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(257, 24)
        Me.lblFrmTitle.TabIndex = 95
        Me.lblFrmTitle.Text = "災害損失の繰戻しによる還付請求書"
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 102
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance9.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance9
        Me.grpKoteiGuide.Location = New System.Drawing.Point(3, 518)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 103
        '
        'txtPageNumber
        '
        Me.txtPageNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPageNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPageNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtPageNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtPageNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPageNumber.Location = New System.Drawing.Point(610, 5)
        Me.txtPageNumber.MaxLength = 2
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.ReadOnly = True
        Me.txtPageNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPageNumber.Size = New System.Drawing.Size(35, 21)
        Me.txtPageNumber.TabIndex = 0
        Me.txtPageNumber.TabStop = False
        Me.txtPageNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtPageNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'cboFrmTitle
        '
        Me.cboFrmTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboFrmTitle.IntegralHeight = False
        Me.cboFrmTitle.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "前々期分", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "前期分", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboFrmTitle.Location = New System.Drawing.Point(266, 5)
        Me.cboFrmTitle.MaxDropDownItems = 2
        Me.cboFrmTitle.MaxLength = 8
        Me.cboFrmTitle.Name = "cboFrmTitle"
        Me.cboFrmTitle.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboFrmTitle.Size = New System.Drawing.Size(105, 21)
        Me.cboFrmTitle.TabIndex = 0
        Me.cboFrmTitle.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.cboFrmTitle.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboFrmTitle.Value = ""
        '
        'frmHtsSaigaiKampuSeikyu
        '
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.cboFrmTitle)
        Me.Controls.Add(Me.txtPageNumber)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.lblPage)
        Me.Controls.Add(Me.lblPage2)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsSaigaiKampuSeikyu"
        Me.ReportClassName = New String() {"HtsSaigaiKampuSeikyuEdit"}
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.lblPage2, 0)
        Me.Controls.SetChildIndex(Me.lblPage, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.txtPageNumber, 0)
        Me.Controls.SetChildIndex(Me.cboFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlBase.ResumeLayout(False)
        CType(Me.chkEtaxKampukinTuchiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishi.ResumeLayout(False)
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHead.ResumeLayout(False)
        CType(Me.txtSeiriNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsSaigaiKampuSeikyu.ResumeLayout(False)
        CType(Me.cboKampuKinyuYokinShurui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeihoOld.ResumeLayout(False)
        CType(Me.txtHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokushoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiKessonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiKessonNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiKessonNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurimodoshiSaigaiKessonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYubinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYuchoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYuchoSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuShitenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuBankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiKampuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTochiJotoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeaseTorimodoshiZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriKojoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitoHitokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiKurimodoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoShumokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFrmTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
