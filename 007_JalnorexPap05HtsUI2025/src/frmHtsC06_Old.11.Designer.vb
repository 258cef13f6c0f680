Partial Public Class frmHtsC06_Old
    Inherits Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance__0 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance__10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.pnlHtsC06.Controls.Add(Me.lblKingaku55Calc49)
        Me.pnlHtsC06.Controls.Add(Me.NumberLabel55)
        Me.pnlHtsC06.Controls.Add(Me.txtKingaku14)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine86)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihikiJigyoZeiGaku1)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku59)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine87)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine88)
        Me.pnlHtsC06.Controls.Add(Me.lblNo54)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine85)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku54Calc49)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku54)
        Me.pnlHtsC06.Controls.Add(Me.lblNo53)
        Me.pnlHtsC06.Controls.Add(Me.lblNo51)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku53)
        Me.pnlHtsC06.Controls.Add(Me.lblNo52)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine80)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku52)
        Me.pnlHtsC06.Controls.Add(Me.lblUchi49Sig)
        Me.pnlHtsC06.Controls.Add(Me.lblUchi49)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku50)
        Me.pnlHtsC06.Controls.Add(Me.lblNo50)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine84)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku51)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine79)
        Me.pnlHtsC06.Controls.Add(Me.lblNo49)
        Me.pnlHtsC06.Controls.Add(Me.lblNo48)
        Me.pnlHtsC06.Controls.Add(Me.lblNo47)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku49Calc48)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine78)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine75)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku49)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku48)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku46)
        Me.pnlHtsC06.Controls.Add(Me.lblNo45)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine74)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45CalcSig04)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45Calc44b)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45Calc42b)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45CalcSig07)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45CalcSig06)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45CalcSig05)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45Calc40b)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45Calc38b)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine73)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45Calc44a)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45Calc42a)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45CalcSig03)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45CalcSig02)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45CalcSig01)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45Calc40a)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45Calc37a)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku45)
        Me.pnlHtsC06.Controls.Add(Me.lblNo13)
        Me.pnlHtsC06.Controls.Add(Me.lblNo12)
        Me.pnlHtsC06.Controls.Add(Me.lblNo10)
        Me.pnlHtsC06.Controls.Add(Me.lblNo09)
        Me.pnlHtsC06.Controls.Add(Me.lblNo08)
        Me.pnlHtsC06.Controls.Add(Me.lblNo07)
        Me.pnlHtsC06.Controls.Add(Me.lblNo06)
        Me.pnlHtsC06.Controls.Add(Me.lblNo05)
        Me.pnlHtsC06.Controls.Add(Me.lblNo04)
        Me.pnlHtsC06.Controls.Add(Me.lblNo03)
        Me.pnlHtsC06.Controls.Add(Me.lblNo02)
        Me.pnlHtsC06.Controls.Add(Me.txtHonjinZei08)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku08Calc)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku12)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku10)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku09)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku08)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku07)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku06)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku05)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku04)
        Me.pnlHtsC06.Controls.Add(Me.lblPct44)
        Me.pnlHtsC06.Controls.Add(Me.lblPct42)
        Me.pnlHtsC06.Controls.Add(Me.lblPct40)
        Me.pnlHtsC06.Controls.Add(Me.lblPct38)
        Me.pnlHtsC06.Controls.Add(Me.lblPct36)
        Me.pnlHtsC06.Controls.Add(Me.lblPct35)
        Me.pnlHtsC06.Controls.Add(Me.lblNo44)
        Me.pnlHtsC06.Controls.Add(Me.lblNo43)
        Me.pnlHtsC06.Controls.Add(Me.lblNo42)
        Me.pnlHtsC06.Controls.Add(Me.lblNo41)
        Me.pnlHtsC06.Controls.Add(Me.lblNo40)
        Me.pnlHtsC06.Controls.Add(Me.lblNo39)
        Me.pnlHtsC06.Controls.Add(Me.lblNo38)
        Me.pnlHtsC06.Controls.Add(Me.lblNo37)
        Me.pnlHtsC06.Controls.Add(Me.lblNo36)
        Me.pnlHtsC06.Controls.Add(Me.lblNo35)
        Me.pnlHtsC06.Controls.Add(Me.lblShunyuWari)
        Me.pnlHtsC06.Controls.Add(Me.lblShihonWari)
        Me.pnlHtsC06.Controls.Add(Me.lblFukaKachiWari)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine61)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine60)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine59)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine58)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine57)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine56)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku44)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku43)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku40)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku39)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine55)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine54)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku38)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine53)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku37)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku36)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine52)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku35)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine51)
        Me.pnlHtsC06.Controls.Add(Me.lblNo34)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku34)
        Me.pnlHtsC06.Controls.Add(Me.txtKingaku01b)
        Me.pnlHtsC06.Controls.Add(Me.txtKingaku01a)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine50)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine49)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine47)
        Me.pnlHtsC06.Controls.Add(Me.txtKazeiKin33)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine46)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine45)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine44)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine43)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine42)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine41)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku01)
        Me.pnlHtsC06.Controls.Add(Me.lblShotokuZei)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku33)
        Me.pnlHtsC06.Controls.Add(Me.lblPct34)
        Me.pnlHtsC06.Controls.Add(Me.lblZeigaku)
        Me.pnlHtsC06.Controls.Add(Me.lblZeiritsu)
        Me.pnlHtsC06.Controls.Add(Me.lblKazeiHyojun)
        Me.pnlHtsC06.Controls.Add(Me.lblTekiyo)
        Me.pnlHtsC06.Controls.Add(Me.txtZeigaku34)
        Me.pnlHtsC06.Controls.Add(Me.txtKazeiKin34)
        Me.pnlHtsC06.Controls.Add(Me.txtZeiritsu34)
        Me.pnlHtsC06.Controls.Add(Me.lblFrom)
        Me.pnlHtsC06.Controls.Add(Me.lblTo)
        Me.pnlHtsC06.Controls.Add(Me.lblConj1)
        Me.pnlHtsC06.Controls.Add(Me.lblConj2)
        Me.pnlHtsC06.Controls.Add(Me.lblJigyoNendo)
        Me.pnlHtsC06.Controls.Add(Me.lblJigyoZei)
        Me.pnlHtsC06.Controls.Add(Me.txtShinkoku)
        Me.pnlHtsC06.Controls.Add(Me.lblShinkoku)
        Me.pnlHtsC06.Controls.Add(Me.txtJigyoNendoTo)
        Me.pnlHtsC06.Controls.Add(Me.txtJigyoNendoFr)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadKeiriName)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadDaiName)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadDaiName)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadDaiFuri)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadDaiFuri)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadHojinFuri)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadHonjiName)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadHojinFuri)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine35)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine32)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadShumoku)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadShumoku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine31)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine27)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadHojinZei)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsC06.Controls.Add(Me.lblShinkokuKisoDateYear)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadShinkokuYMD)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadKiso)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadTono)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadShinkokuKbn)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadKbn)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadJimusho)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadShori1)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadJimusho)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadShinkokuKbn)
        Me.pnlHtsC06.Controls.Add(Me.txtKazeiKin44)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadAddress)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadAddress2)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine92)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsC06.Controls.Add(Me.lblHojinZeiEncho)
        Me.pnlHtsC06.Controls.Add(Me.lblPlate2)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine174)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine179)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine178)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine177)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine176)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine175)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine182)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine180)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine181)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine183)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine30)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine185)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine63)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine64)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine65)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine66)
        Me.pnlHtsC06.Controls.Add(Me.lblPlate1)
        Me.pnlHtsC06.Controls.Add(Me.pnlHeadNew)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku13)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku19)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku47)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadTel)
        Me.pnlHtsC06.Controls.Add(Me.lblEltaxTeishutsusaki2)
        Me.pnlHtsC06.Controls.Add(Me.lblEltaxTeishutsusaki1)
        Me.pnlHtsC06.Controls.Add(Me.lblForeignShotokuKojoGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtForeignShotokuKojoGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblForeignShotokuKojoGakuNo)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsC06.Controls.Add(Me.lblNofusubekiTokubetsuzeigaku)
        Me.pnlHtsC06.Controls.Add(Me.lblKanpuShiharai)
        Me.pnlHtsC06.Controls.Add(Me.lblJigyoZeiEncho)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine81)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLabel2)
        Me.pnlHtsC06.Location = New System.Drawing.Point(4, 32)
        Me.pnlHtsC06.Name = "pnlHtsC06"
        Me.pnlHtsC06.Size = New System.Drawing.Size(846, 460)
        Me.pnlHtsC06.TabIndex = 0

        Appearance__0.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin0.Appearance = Appearance__0
        Me.lblToukiChihohoujin0.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin0.Font = New System.Drawing.Font("ＭＳ ゴシック", 6!)
        Me.lblToukiChihohoujin0.Location = New System.Drawing.Point(2, 1236)
        Me.lblToukiChihohoujin0.Name = "lblToukiChihohoujin0"
        Me.lblToukiChihohoujin0.Size = New System.Drawing.Size(69, 12)
        Me.lblToukiChihohoujin0.TabIndex = 3210
        Me.lblToukiChihohoujin0.Text = "(内中間申告分)"
        Me.txtChohyoSakuseiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChohyoSakuseiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoSakuseiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoSakuseiKbn.Location = New System.Drawing.Point(330, 32)
        Me.txtChohyoSakuseiKbn.MaxLength = 10
        Me.txtChohyoSakuseiKbn.Name = "txtChohyoSakuseiKbn"
        Me.txtChohyoSakuseiKbn.ReadOnly = True
        Me.txtChohyoSakuseiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPrevControl})
        Me.txtChohyoSakuseiKbn.Size = New System.Drawing.Size(82, 20)
        Me.txtChohyoSakuseiKbn.TabIndex = 2
        Me.txtChohyoSakuseiKbn.TabStop = False
        Me.txtChohyoSakuseiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChohyoSakuseiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboChohyoSakuseiAutoHandanKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChohyoSakuseiAutoHandanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboChohyoSakuseiAutoHandanKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(1, Nothing, "自動判断", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(2, Nothing, "作成しない(標準税率適用)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(3, Nothing, "作成する(標準税率不適用)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboChohyoSakuseiAutoHandanKbn.Location = New System.Drawing.Point(157, 32)
        Me.cboChohyoSakuseiAutoHandanKbn.MaxDropDownItems = 15
        Me.cboChohyoSakuseiAutoHandanKbn.Name = "cboChohyoSakuseiAutoHandanKbn"
        Me.cboChohyoSakuseiAutoHandanKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPrevControl})
        Me.cboChohyoSakuseiAutoHandanKbn.Size = New System.Drawing.Size(169, 20)
        Me.cboChohyoSakuseiAutoHandanKbn.TabIndex = 1
        Me.cboChohyoSakuseiAutoHandanKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboChohyoSakuseiAutoHandanKbn.Value = ""
        Appearance__1.TextHAlignAsString = "Left"
        Appearance__1.TextVAlignAsString = "Middle"
        Me.lblChohyoSakuseiAutoHandanKbn.Appearance = Appearance__1
        Me.lblChohyoSakuseiAutoHandanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblChohyoSakuseiAutoHandanKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChohyoSakuseiAutoHandanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChohyoSakuseiAutoHandanKbn.Location = New System.Drawing.Point(0, 32)
        Me.lblChohyoSakuseiAutoHandanKbn.Name = "lblChohyoSakuseiAutoHandanKbn"
        Me.lblChohyoSakuseiAutoHandanKbn.Size = New System.Drawing.Size(172, 20)
        Me.lblChohyoSakuseiAutoHandanKbn.TabIndex = 3209
        Me.lblChohyoSakuseiAutoHandanKbn.Text = "第六号様式別表十四："
        Me.lblKojoChokaKasanGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoChokaKasanGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoChokaKasanGakuNo.IsEllipse = True
        Me.lblKojoChokaKasanGakuNo.Location = New System.Drawing.Point(684, 663)
        Me.lblKojoChokaKasanGakuNo.Name = "lblKojoChokaKasanGakuNo"
        Me.lblKojoChokaKasanGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoChokaKasanGakuNo.TabIndex = 3207
        Me.lblKojoChokaKasanGakuNo.TabStop = False
        Me.lblKojoChokaKasanGakuNo.Text = "9"
        Me.lblKojoChokaKasanGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo33.IsEllipse = True
        Me.lblNo33.Location = New System.Drawing.Point(160, 408)
        Me.lblNo33.Name = "lblNo33"
        Me.lblNo33.Size = New System.Drawing.Size(20, 19)
        Me.lblNo33.TabIndex = 1726
        Me.lblNo33.TabStop = False
        Me.lblNo33.Text = "28"
        Me.lblNo33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JalnorexLine137.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_v
        Me.JalnorexLine137.LineWidth = 2
        Me.JalnorexLine137.Location = New System.Drawing.Point(0, 375)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(2, 1291)
        Me.JalnorexLine137.TabIndex = 1702
        Me.JalnorexLine137.TabStop = False
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_h_Dotted
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 1606)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(825, 3)
        Me.JalnorexLine7.TabIndex = 3202
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine143.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_v
        Me.JalnorexLine143.Location = New System.Drawing.Point(180, 1608)
        Me.JalnorexLine143.Name = "JalnorexLine143"
        Me.JalnorexLine143.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine143.TabIndex = 3206
        Me.JalnorexLine143.TabStop = False
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_v
        Me.JalnorexLine39.Location = New System.Drawing.Point(504, 376)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(5, 1231)
        Me.JalnorexLine39.TabIndex = 1712
        Me.JalnorexLine39.TabStop = False
        Me.JalnorexLine138.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_v
        Me.JalnorexLine138.LineWidth = 2
        Me.JalnorexLine138.Location = New System.Drawing.Point(824, 376)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(2, 1290)
        Me.JalnorexLine138.TabIndex = 1702
        Me.JalnorexLine138.TabStop = False
        Me.JalnorexLine158.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_v
        Me.JalnorexLine158.Location = New System.Drawing.Point(504, 1608)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine158.TabIndex = 3201
        Me.JalnorexLine158.TabStop = False
        Me.JalnorexLine158.Text = "ｘ"
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_h
        Me.JalnorexLine33.Location = New System.Drawing.Point(508, 1502)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine33.TabIndex = 3200
        Me.JalnorexLine33.TabStop = False
        Me.JalnorexLine142.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_h
        Me.JalnorexLine142.Location = New System.Drawing.Point(529, 1009)
        Me.JalnorexLine142.Name = "JalnorexLine142"
        Me.JalnorexLine142.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine142.TabIndex = 3199
        Me.JalnorexLine142.TabStop = False
        Me.JalnorexLine139.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_h
        Me.JalnorexLine139.Location = New System.Drawing.Point(509, 815)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(317, 1)
        Me.JalnorexLine139.TabIndex = 3198
        Me.JalnorexLine139.TabStop = False
        Appearance__2.TextVAlignAsString = "Middle"
        Me.lblKojoChokaKasanGaku.Appearance = Appearance__2
        Me.lblKojoChokaKasanGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoChokaKasanGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojoChokaKasanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoChokaKasanGaku.Location = New System.Drawing.Point(512, 661)
        Me.lblKojoChokaKasanGaku.Name = "lblKojoChokaKasanGaku"
        Me.lblKojoChokaKasanGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblKojoChokaKasanGaku.TabIndex = 3197
        Me.lblKojoChokaKasanGaku.Text = "税額控除超過額相当額の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算額"
        Appearance__3.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigaku2.Appearance = Appearance__3
        Me.lblNofusubekiTokubetsuzeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigaku2.JustifyFull = True
        Me.lblNofusubekiTokubetsuzeigaku2.Location = New System.Drawing.Point(2, 1282)
        Me.lblNofusubekiTokubetsuzeigaku2.Name = "lblNofusubekiTokubetsuzeigaku2"
        Me.lblNofusubekiTokubetsuzeigaku2.Size = New System.Drawing.Size(104, 8)
        Me.lblNofusubekiTokubetsuzeigaku2.TabIndex = 2588
        Me.lblNofusubekiTokubetsuzeigaku2.Text = "特別法人事業税額"
        Appearance__4.TextVAlignAsString = "Middle"
        Me.lblShotokuwari2.Appearance = Appearance__4
        Me.lblShotokuwari2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuwari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuwari2.JustifyFull = True
        Me.lblShotokuwari2.Location = New System.Drawing.Point(3, 1120)
        Me.lblShotokuwari2.Name = "lblShotokuwari2"
        Me.lblShotokuwari2.Size = New System.Drawing.Size(151, 17)
        Me.lblShotokuwari2.TabIndex = 2587
        Me.lblShotokuwari2.Text = "特別法人事業税額"
        Appearance__5.TextVAlignAsString = "Middle"
        Me.lblKasoukeiriKojogaku2.Appearance = Appearance__5
        Me.lblKasoukeiriKojogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasoukeiriKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKasoukeiriKojogaku2.JustifyFull = True
        Me.lblKasoukeiriKojogaku2.Location = New System.Drawing.Point(4, 1218)
        Me.lblKasoukeiriKojogaku2.Name = "lblKasoukeiriKojogaku2"
        Me.lblKasoukeiriKojogaku2.Size = New System.Drawing.Size(104, 14)
        Me.lblKasoukeiriKojogaku2.TabIndex = 2586
        Me.lblKasoukeiriKojogaku2.Text = "法人事業税額の控除額"
        Appearance__6.TextVAlignAsString = "Middle"
        Me.lblSozeiJoyakuKoujogaku2.Appearance = Appearance__6
        Me.lblSozeiJoyakuKoujogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJoyakuKoujogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSozeiJoyakuKoujogaku2.JustifyFull = True
        Me.lblSozeiJoyakuKoujogaku2.Location = New System.Drawing.Point(254, 1254)
        Me.lblSozeiJoyakuKoujogaku2.Name = "lblSozeiJoyakuKoujogaku2"
        Me.lblSozeiJoyakuKoujogaku2.Size = New System.Drawing.Size(104, 14)
        Me.lblSozeiJoyakuKoujogaku2.TabIndex = 2585
        Me.lblSozeiJoyakuKoujogaku2.Text = "特別法人事業税額の控除額"
        Appearance__7.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin2.Appearance = Appearance__7
        Me.lblToukiChihohoujin2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblToukiChihohoujin2.JustifyFull = True
        Me.lblToukiChihohoujin2.Location = New System.Drawing.Point(4, 1259)
        Me.lblToukiChihohoujin2.Name = "lblToukiChihohoujin2"
        Me.lblToukiChihohoujin2.Size = New System.Drawing.Size(104, 12)
        Me.lblToukiChihohoujin2.TabIndex = 2584
        Me.lblToukiChihohoujin2.Text = "当期分の特別法人事業税額"
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_h
        Me.JalnorexLine96.Location = New System.Drawing.Point(0, 1271)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine96.TabIndex = 1907
        Me.JalnorexLine96.TabStop = False
        Appearance__8.TextVAlignAsString = "Middle"
        Me.lblShunyuwariChihoSpecialZei2.Appearance = Appearance__8
        Me.lblShunyuwariChihoSpecialZei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuwariChihoSpecialZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuwariChihoSpecialZei2.JustifyFull = True
        Me.lblShunyuwariChihoSpecialZei2.Location = New System.Drawing.Point(3, 1152)
        Me.lblShunyuwariChihoSpecialZei2.Name = "lblShunyuwariChihoSpecialZei2"
        Me.lblShunyuwariChihoSpecialZei2.Size = New System.Drawing.Size(151, 17)
        Me.lblShunyuwariChihoSpecialZei2.TabIndex = 2582
        Me.lblShunyuwariChihoSpecialZei2.Text = "特別法人事業税額"
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_h
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 325)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine18.TabIndex = 1610
        Me.JalnorexLine18.TabStop = False
        Appearance__9.TextHAlignAsString = "Center"
        Appearance__9.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Appearance = Appearance__9
        Me.lblNofusubekiTokubetsuzeigakuCalc4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigakuCalc4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Font = New System.Drawing.Font("ＭＳ ゴシック", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Location = New System.Drawing.Point(66, 1292)
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Name = "lblNofusubekiTokubetsuzeigakuCalc4"
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Size = New System.Drawing.Size(4, 10)
        Me.lblNofusubekiTokubetsuzeigakuCalc4.TabIndex = 2442
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Text = "－"
        Me.JalnorexLine135.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_v
        Me.JalnorexLine135.Location = New System.Drawing.Point(800, 1568)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(1, 39)
        Me.JalnorexLine135.TabIndex = 2578
        Me.JalnorexLine135.TabStop = False
        Me.JalnorexLine134.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_v
        Me.JalnorexLine134.Location = New System.Drawing.Point(667, 1568)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(1, 39)
        Me.JalnorexLine134.TabIndex = 2578
        Me.JalnorexLine134.TabStop = False
        Me.JalnorexLine133.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_v
        Me.JalnorexLine133.Location = New System.Drawing.Point(639, 1568)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine133.TabIndex = 2578
        Me.JalnorexLine133.TabStop = False
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Tbl_h_Dotted
        Me.JalnorexLine95.Location = New System.Drawing.Point(1, 1335)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(825, 3)
        Me.JalnorexLine95.TabIndex = 1913
        Me.JalnorexLine95.TabStop = False
        Appearance__10.TextHAlignAsString = "Center"
        Appearance__10.TextVAlignAsString = "Middle"
        Me.lblSashihikiTokubetsuZeiGaku3.Appearance = Appearance__10
        Me.lblSashihikiTokubetsuZeiGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTokubetsuZeiGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSashihikiTokubetsuZeiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku3.JustifyFull = True

    End Sub
End Class
