Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

#Region "Designer"
    '*****************************************************************************
    ' FUNCTION     : InitializeComponentPart3
    ' DESCRIPTION  : フォームのコンポーネント初期化処理
    '*****************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine122)
        Me.pnlHtsC06.Controls.Add(Me.lblShotokuToshiModoshiGaku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine121)
        Me.pnlHtsC06.Controls.Add(Me.lblShotokuToshiKuriireGaku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine120)
        Me.pnlHtsC06.Controls.Add(Me.lblShotokuKasanShotokuZei)
        Me.pnlHtsC06.Controls.Add(Me.lblKasan)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine119)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine118)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine115)
        Me.pnlHtsC06.Controls.Add(Me.lblShotokuKingakuCalc)
        Me.pnlHtsC06.Controls.Add(Me.lblNo25)
        Me.pnlHtsC06.Controls.Add(Me.lblNo24)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine113)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku23Calc22)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku23CalcSig)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku23Calc21)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku23)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku22Calc21)
        Me.pnlHtsC06.Controls.Add(Me.lblNo23)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku22)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku21)
        Me.pnlHtsC06.Controls.Add(Me.txtTsukiSu17)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine110)
        Me.pnlHtsC06.Controls.Add(Me.lblTsuki)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine109)
        Me.pnlHtsC06.Controls.Add(Me.lblNo22)
        Me.pnlHtsC06.Controls.Add(Me.lblNo21)
        Me.pnlHtsC06.Controls.Add(Me.lblNo20)
        Me.pnlHtsC06.Controls.Add(Me.lblNo19)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku20)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine107)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine106)
        Me.pnlHtsC06.Controls.Add(Me.txtKingaku18)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku18)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine105)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku17)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine104)
        Me.pnlHtsC06.Controls.Add(Me.lblKintoWari)
        Me.pnlHtsC06.Controls.Add(Me.lblNo18)
        Me.pnlHtsC06.Controls.Add(Me.lblNo17)
        Me.pnlHtsC06.Controls.Add(Me.lblNo16)
        Me.pnlHtsC06.Controls.Add(Me.lblNo14)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku16)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku14)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihikiJigyoZeiGaku4)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku55Calc54)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihikiJigyoZeiGaku3)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku59CalcSig)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihikiJigyoZeiGaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku55Calc49)
        Me.pnlHtsC06.Controls.Add(Me.lblNo55)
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
        Me.pnlHtsC06.Controls.Add(Me.Percent44Label)
        Me.pnlHtsC06.Controls.Add(Me.Percent42Label)
        Me.pnlHtsC06.Controls.Add(Me.Percent40Label)
        Me.pnlHtsC06.Controls.Add(Me.Percent38Label)
        Me.pnlHtsC06.Controls.Add(Me.Percent36Label)
        Me.pnlHtsC06.Controls.Add(Me.Percent35Label)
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
        Me.pnlHtsC06.Controls.Add(Me.Percent34Label)
        Me.pnlHtsC06.Controls.Add(Me.lblZeigaku)
        Me.pnlHtsC06.Controls.Add(Me.lblZeiritsu)
        Me.pnlHtsC06.Controls.Add(Me.lblKazeiHyojun)
        Me.pnlHtsC06.Controls.Add(Me.lblTekiyo)
        Me.pnlHtsC06.Controls.Add(Me.TaxAmount34Editor)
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
        Me.pnlHtsC06.Controls.Add(Me.txtHeadDaiName)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadDaiName)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadDaiFuri)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadDaiFuri)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadHojinFuri)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadHonjiName)
        Me.pnlHtsC06.Controls.Add(Me.txtHeadHojinFuri)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine35)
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
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine185)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine63)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine64)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine65)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine66)
        Me.pnlHtsC06.Controls.Add(Me.lblPlate1)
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
        Me.pnlHtsC06.Controls.Add(Me.lblKaisanShihonShihonJoyokinGassanGaku1)
        Me.pnlHtsC06.Controls.Add(Me.lblKaisanShihonShihonJoyokinGassanGaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblShihonShihonJoyokinGassanGaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblShihonShihonJoyokinGassanGaku1)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine36)
        Me.pnlHtsC06.Controls.Add(Me.btnShozichiTeisei)
        Me.pnlHtsC06.Controls.Add(Me.txtHojinNozeichiAddress1)
        Me.pnlHtsC06.Location = New System.Drawing.Point(4, 32)
        Me.pnlHtsC06.Name = "pnlHtsC06"
        Me.pnlHtsC06.Size = New System.Drawing.Size(846, 460)
        Me.pnlHtsC06.TabIndex = 0
        '
        'cboYokuChukan
        '
        Me.cboYokuChukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboYokuChukan.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboYokuChukan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cboYokuChukan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYokuChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokuChukan.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "要", Nothing, "1", System.Drawing.Color.Transparent, true, System.Drawing.Color.Empty, Nothing, true), New GrapeCity.Win.Input.ComboItem(0, Nothing, "否", Nothing, "0", System.Drawing.Color.Transparent, true, System.Drawing.Color.Empty, "", true)})
        Me.cboYokuChukan.Location = New System.Drawing.Point(644, 1577)
        Me.cboYokuChukan.Name = "cboYokuChukan"
        Me.cboYokuChukan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboYokuChukan.Size = New System.Drawing.Size(36, 20)
        Me.cboYokuChukan.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.cboYokuChukan.TabIndex = 69
        Me.cboYokuChukan.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.cboYokuChukan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboYokuChukan.Value = ""
        '
        'pnlShihonkin
        '
        Me.pnlShihonkin.Controls.Add(Me.txtZenkiGaikeiKazeiKbn)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine148)
        Me.pnlShihonkin.Controls.Add(Me.lblZenkiGaikeiKazeiKbn1)
        Me.pnlShihonkin.Controls.Add(Me.lblZenkiGaikeiKazeiKbn2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine149)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine146)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonJoyokinGaika1)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonJoyokinGaika2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine147)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine145)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonJumbikinGaika1)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonJumbikinGaika2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine144)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonkinGaika1)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonkinGaika2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine130)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine127)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine82)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine62)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine48)
        Me.pnlShihonkin.Location = New System.Drawing.Point(0, 1664)
        Me.pnlShihonkin.Name = "pnlShihonkin"
        Me.pnlShihonkin.Size = New System.Drawing.Size(826, 50)
        Me.pnlShihonkin.TabIndex = 3231
        '
        'txtZenkiGaikeiKazeiKbn
        '
        Me.txtZenkiGaikeiKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiGaikeiKazeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGaikeiKazeiKbn.Location = New System.Drawing.Point(709, 15)
        Me.txtZenkiGaikeiKazeiKbn.MaxLength = 14
        Me.txtZenkiGaikeiKazeiKbn.Name = "txtZenkiGaikeiKazeiKbn"
        Me.txtZenkiGaikeiKazeiKbn.ReadOnly = true
        Me.txtZenkiGaikeiKazeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiGaikeiKazeiKbn.Size = New System.Drawing.Size(112, 20)
        Me.txtZenkiGaikeiKazeiKbn.TabIndex = 3226
        Me.txtZenkiGaikeiKazeiKbn.TabStop = false
        Me.txtZenkiGaikeiKazeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiGaikeiKazeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine148
        '
        Me.JalnorexLine148.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine148.Location = New System.Drawing.Point(617, 2)
        Me.JalnorexLine148.Name = "JalnorexLine148"
        Me.JalnorexLine148.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine148.TabIndex = 3221
        Me.JalnorexLine148.TabStop = false
        '
        'lblZenkiGaikeiKazeiKbn1
        '
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblZenkiGaikeiKazeiKbn1.Appearance = Appearance3
        Me.lblZenkiGaikeiKazeiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGaikeiKazeiKbn1.JustifyFull = true
        Me.lblZenkiGaikeiKazeiKbn1.JustifyPaddingLeft = 1
        Me.lblZenkiGaikeiKazeiKbn1.JustifyPaddingRight = 1
        Me.lblZenkiGaikeiKazeiKbn1.Location = New System.Drawing.Point(622, 9)
        Me.lblZenkiGaikeiKazeiKbn1.Name = "lblZenkiGaikeiKazeiKbn1"
        Me.lblZenkiGaikeiKazeiKbn1.Size = New System.Drawing.Size(80, 15)
        Me.lblZenkiGaikeiKazeiKbn1.TabIndex = 3219
        Me.lblZenkiGaikeiKazeiKbn1.Text = "前事業年度の"
        '
        'lblZenkiGaikeiKazeiKbn2
        '
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblZenkiGaikeiKazeiKbn2.Appearance = Appearance4
        Me.lblZenkiGaikeiKazeiKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGaikeiKazeiKbn2.JustifyFull = true
        Me.lblZenkiGaikeiKazeiKbn2.JustifyPaddingLeft = 1
        Me.lblZenkiGaikeiKazeiKbn2.JustifyPaddingRight = 1
        Me.lblZenkiGaikeiKazeiKbn2.Location = New System.Drawing.Point(634, 27)
        Me.lblZenkiGaikeiKazeiKbn2.Name = "lblZenkiGaikeiKazeiKbn2"
        Me.lblZenkiGaikeiKazeiKbn2.Size = New System.Drawing.Size(56, 15)
        Me.lblZenkiGaikeiKazeiKbn2.TabIndex = 3220
        Me.lblZenkiGaikeiKazeiKbn2.Text = "法人区分"
        '
        'JalnorexLine149
        '
        Me.JalnorexLine149.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine149.Location = New System.Drawing.Point(705, 2)
        Me.JalnorexLine149.Name = "JalnorexLine149"
        Me.JalnorexLine149.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine149.TabIndex = 3218
        Me.JalnorexLine149.TabStop = false
        '
        'JalnorexLine146
        '
        Me.JalnorexLine146.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine146.Location = New System.Drawing.Point(403, 2)
        Me.JalnorexLine146.Name = "JalnorexLine146"
        Me.JalnorexLine146.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine146.TabIndex = 3217
        Me.JalnorexLine146.TabStop = false
        '
        'lblShihonJoyokinGaika1
        '
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShihonJoyokinGaika1.Appearance = Appearance5
        Me.lblShihonJoyokinGaika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJoyokinGaika1.JustifyFull = true
        Me.lblShihonJoyokinGaika1.JustifyPaddingLeft = 1
        Me.lblShihonJoyokinGaika1.JustifyPaddingRight = 1
        Me.lblShihonJoyokinGaika1.Location = New System.Drawing.Point(408, 9)
        Me.lblShihonJoyokinGaika1.Name = "lblShihonJoyokinGaika1"
        Me.lblShihonJoyokinGaika1.Size = New System.Drawing.Size(91, 15)
        Me.lblShihonJoyokinGaika1.TabIndex = 3215
        Me.lblShihonJoyokinGaika1.Text = "資本剰余金の額"
        '
        'lblShihonJoyokinGaika2
        '
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblShihonJoyokinGaika2.Appearance = Appearance42
        Me.lblShihonJoyokinGaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJoyokinGaika2.JustifyFull = true
        Me.lblShihonJoyokinGaika2.JustifyPaddingLeft = 1
        Me.lblShihonJoyokinGaika2.JustifyPaddingRight = 1
        Me.lblShihonJoyokinGaika2.Location = New System.Drawing.Point(427, 27)
        Me.lblShihonJoyokinGaika2.Name = "lblShihonJoyokinGaika2"
        Me.lblShihonJoyokinGaika2.Size = New System.Drawing.Size(52, 15)
        Me.lblShihonJoyokinGaika2.TabIndex = 3216
        Me.lblShihonJoyokinGaika2.Text = "(外貨)"
        '
        'JalnorexLine147
        '
        Me.JalnorexLine147.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine147.Location = New System.Drawing.Point(503, 2)
        Me.JalnorexLine147.Name = "JalnorexLine147"
        Me.JalnorexLine147.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine147.TabIndex = 3214
        Me.JalnorexLine147.TabStop = false
        '
        'JalnorexLine145
        '
        Me.JalnorexLine145.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine145.Location = New System.Drawing.Point(189, 2)
        Me.JalnorexLine145.Name = "JalnorexLine145"
        Me.JalnorexLine145.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine145.TabIndex = 3213
        Me.JalnorexLine145.TabStop = false
        '
        'lblShihonJumbikinGaika1
        '
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShihonJumbikinGaika1.Appearance = Appearance7
        Me.lblShihonJumbikinGaika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJumbikinGaika1.JustifyFull = true
        Me.lblShihonJumbikinGaika1.JustifyPaddingLeft = 1
        Me.lblShihonJumbikinGaika1.JustifyPaddingRight = 1
        Me.lblShihonJumbikinGaika1.Location = New System.Drawing.Point(194, 9)
        Me.lblShihonJumbikinGaika1.Name = "lblShihonJumbikinGaika1"
        Me.lblShihonJumbikinGaika1.Size = New System.Drawing.Size(91, 15)
        Me.lblShihonJumbikinGaika1.TabIndex = 3211
        Me.lblShihonJumbikinGaika1.Text = "資本準備金の額"
        '
        'lblShihonJumbikinGaika2
        '
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShihonJumbikinGaika2.Appearance = Appearance8
        Me.lblShihonJumbikinGaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJumbikinGaika2.JustifyFull = true
        Me.lblShihonJumbikinGaika2.JustifyPaddingLeft = 1
        Me.lblShihonJumbikinGaika2.JustifyPaddingRight = 1
        Me.lblShihonJumbikinGaika2.Location = New System.Drawing.Point(213, 27)
        Me.lblShihonJumbikinGaika2.Name = "lblShihonJumbikinGaika2"
        Me.lblShihonJumbikinGaika2.Size = New System.Drawing.Size(52, 15)
        Me.lblShihonJumbikinGaika2.TabIndex = 3212
        Me.lblShihonJumbikinGaika2.Text = "(外貨)"
        '
        'JalnorexLine144
        '
        Me.JalnorexLine144.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine144.Location = New System.Drawing.Point(289, 2)
        Me.JalnorexLine144.Name = "JalnorexLine144"
        Me.JalnorexLine144.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine144.TabIndex = 3210
        Me.JalnorexLine144.TabStop = false
        '
        'lblShihonkinGaika1
        '
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShihonkinGaika1.Appearance = Appearance9
        Me.lblShihonkinGaika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonkinGaika1.JustifyFull = true
        Me.lblShihonkinGaika1.JustifyPaddingLeft = 1
        Me.lblShihonkinGaika1.JustifyPaddingRight = 1
        Me.lblShihonkinGaika1.Location = New System.Drawing.Point(6, 9)
        Me.lblShihonkinGaika1.Name = "lblShihonkinGaika1"
        Me.lblShihonkinGaika1.Size = New System.Drawing.Size(65, 15)
        Me.lblShihonkinGaika1.TabIndex = 3208
        Me.lblShihonkinGaika1.Text = "資本金の額"
        '
        'lblShihonkinGaika2
        '
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShihonkinGaika2.Appearance = Appearance10
        Me.lblShihonkinGaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonkinGaika2.JustifyFull = true
        Me.lblShihonkinGaika2.JustifyPaddingLeft = 1
        Me.lblShihonkinGaika2.JustifyPaddingRight = 1
        Me.lblShihonkinGaika2.Location = New System.Drawing.Point(12, 26)
        Me.lblShihonkinGaika2.Name = "lblShihonkinGaika2"
        Me.lblShihonkinGaika2.Size = New System.Drawing.Size(52, 15)
        Me.lblShihonkinGaika2.TabIndex = 3209
        Me.lblShihonkinGaika2.Text = "(外貨)"
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine130.Location = New System.Drawing.Point(75, 2)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine130.TabIndex = 3207
        Me.JalnorexLine130.TabStop = false
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine127.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine127.LineWidth = 2
        Me.JalnorexLine127.Location = New System.Drawing.Point(824, 2)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(2, 46)
        Me.JalnorexLine127.TabIndex = 2017
        Me.JalnorexLine127.TabStop = false
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine82.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.LineWidth = 2
        Me.JalnorexLine82.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine82.Name = "JalnorexLine82"
    End Sub
#End Region

End Class
