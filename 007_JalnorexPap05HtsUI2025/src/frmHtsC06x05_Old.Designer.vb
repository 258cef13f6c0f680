Partial Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.optIryoHojinShotokuKeisanSakuseiKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optIryoHojinShotokuKeisanSakuseiKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.lblIryoHojinShotokuKeisanSakuseiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyoYoshikiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.cboJigyoYoshikiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.pnlFukaShihon = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txt21ShakaiHokenIryoShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txt03KasanBumpaiChoseiForeignGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNo21 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKasanBumpaiChoseiForeignGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblNo22 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txt26SaimuMenjoKessonTokiKojo = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShotokuTotal11 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotal10 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotal9 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtTokubetsuJigyoSonkinsannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokubetsuJigyoEkikinsannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSaitoshiJumbiKinSonkinsannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKukoSeibiJumbiKinSonkinsannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNoyochiAsshukuGakuSonkinsannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKeieiJumbiKinSonkinsannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShotokuTotal8 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotal7 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotal6 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotal5 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotal4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotal3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuJigyoSonkinsannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.txtShinKoshoTankoSpecialKojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTokubetsuJigyoEkikinsannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblSaitoshiJumbiKinSonkinsannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txt16KariKei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt15Shokei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtShotokuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt27ShotokuKingakuSashihikiKei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt24ShotokuKingakuSashihikiKei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt23Shokei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt20KobutsuShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt18SaiKariKei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt17GaikokuJigyoKizokuShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt07Shokei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt01ShotokuKobetsuShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtBiko = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txt06ItenShisanJodoRieki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt14HitekikakugoItenshisanJodoSonshitsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl18SaiKariKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl16KariKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txt34KobutsuShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt33KosanzeiKobutsuKakaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt32SeisanhinShunyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt31KobutsuSanteiShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txt30GaikokuJigyoShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt29KimatsuSoJyugyoinsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt28GaikokuJigyoKimatsuJugyoinsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lbl30Yen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo34 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo33 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo32 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo31 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo30 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo29 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo28 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl34KobutsuShotoku4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl34KobutsuShotoku3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl34KobutsuShotoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl34KobutsuShotoku5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl34KobutsuShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl33KosanzeiKobutsuKakaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl33KosanzeiKobutsuKakaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl32SeisanhinShunyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl32SeisanhinShunyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl31KobutsuSanteiShotoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl31KobutsuSanteiShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKobutsuSaikutsuJigyoShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl30GaikokuJigyoShotoku4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl30GaikokuJigyoShotoku3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl30GaikokuJigyoShotoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl30GaikokuJigyoShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl29KimatsuSoJyugyoinsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGaikokuJigyoKizokuShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShinKoshoTankoSpecialKojoNo = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo27 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo26 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl27ShotokuKingakuSashihikiKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl27ShotokuKingakuSashihikiKei3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl27ShotokuKingakuSashihikiKei4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl23ShotokukingakuSashihikiKei = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl27ShotokuKingakuSashihikiKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl26SaimuMenjoKessonTokiKojo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl26SaimuMenjoKessonTokiKojo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl24ShotokuKingakuSashihikiKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txt22NojiKumiaiHojinShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt19RingyoShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNo25 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl23Shokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo24 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo23 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl22NojiKumiaiHojinShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl21ShakaiHokenIryoShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl20KobutsuShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl19RingyoShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHikazeiShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl18SaiKariKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl17GaikokuJigyoKizokuShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl16KariKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txt13TokuteiShintakuRiekiSonkinSannyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txt08KaigaiSonshitsuJunbikinReinyu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txt10GaikokuJigyoGaikokuHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl10GaikokuJigyoGaikokuHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl10GaikokuJigyoGaikokuHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl09GaikokuJigyoGaikokuHojinzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl09GaikokuJigyoGaikokuHojinzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txt04GaikokuhojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lbl28Nin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShihontouKingakuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txt09GaikokuJigyoGaikokuHojinzei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txt02SonkinKobetsuKizokusonKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt03KaigaiToshiSonshitsuKuriire = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFukaKagakuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine92 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl24ShotokuKingakuSashihikiKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl27ShotokuKingakuSashihikiKei5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGenzan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl14HitekikakugoItenshisanJodoSonshitsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl14HitekikakugoItenshisanJodoSonshitsu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl13TokuteiShintakuRiekiSonkinSannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl13TokuteiShintakuRiekiSonkinSannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl12TokuteiMokutekiToshihojinSonkinSannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl12TokuteiMokutekiToshihojinSonkinSannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl07Shokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl06ItenShisanJodoRieki2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl06ItenShisanJodoRieki1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl04GaikokuhojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl03KaigaiToshiSonshitsuKuriire2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl03KaigaiToshiSonshitsuKuriire1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl02SonkinKobetsuKizokusonKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl02SonkinKobetsuKizokusonKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl15Shokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBiko = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShinKoshoTankoSpecialKojo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShinKoshoTankoSpecialKojo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNogyoKeieiJumbiKinSonkinsannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNogyoKeieiJumbiKinSonkinsannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNoyochiAsshukuGakuSonkinsannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNoyochiAsshukuGakuSonkinsannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKukoSeibiJumbiKinSonkinsannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKukoSeibiJumbiKinSonkinsannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaitoshiJumbiKinSonkinsannyu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShotokuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl01ShotokuKobetsuShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo3KasanBumpaiChoseiForeignGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanBumpaiChoseiForeignGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuJigyoSonkinsannyu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuJigyoEkikinsannyu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuJigyoSonkinsannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuJigyoEkikinsannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuJigyoSonkinsannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuJigyoEkikinsannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.SuspendLayout()
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFukaShihon.SuspendLayout()
        CType(Me.txt21ShakaiHokenIryoShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt03KasanBumpaiChoseiForeignGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt26SaimuMenjoKessonTokiKojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChubuKukoSeibiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokubetsuJigyoSonkinsannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokubetsuJigyoEkikinsannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaitoshiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKukoSeibiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoyochiAsshukuGakuSonkinsannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKeieiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinKoshoTankoSpecialKojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt16KariKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt15Shokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt27ShotokuKingakuSashihikiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt24ShotokuKingakuSashihikiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt23Shokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt20KobutsuShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt18SaiKariKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt17GaikokuJigyoKizokuShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt07Shokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt01ShotokuKobetsuShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt06ItenShisanJodoRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt12TokuteiMokutekiToshihojinSonkinSannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt14HitekikakugoItenshisanJodoSonshitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt34KobutsuShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt33KosanzeiKobutsuKakaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt32SeisanhinShunyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt31KobutsuSanteiShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt30GaikokuJigyoShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt29KimatsuSoJyugyoinsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt28GaikokuJigyoKimatsuJugyoinsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt22NojiKumiaiHojinShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt19RingyoShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt13TokuteiShintakuRiekiSonkinSannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt08KaigaiSonshitsuJunbikinReinyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt10GaikokuJigyoGaikokuHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt04GaikokuhojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt09GaikokuJigyoGaikokuHojinzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt02SonkinKobetsuKizokusonKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt03KaigaiToshiSonshitsuKuriire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 3
        '
        'pnlIryoHojinShotokuKeisanSakuseiKbn
        '
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Controls.Add(Me.optIryoHojinShotokuKeisanSakuseiKbn1)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Controls.Add(Me.optIryoHojinShotokuKeisanSakuseiKbn0)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Controls.Add(Me.lblIryoHojinShotokuKeisanSakuseiKbn)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Location = New System.Drawing.Point(21, 28)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Name = "pnlIryoHojinShotokuKeisanSakuseiKbn"
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Size = New System.Drawing.Size(476, 23)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.TabIndex = 1
        '
        'optIryoHojinShotokuKeisanSakuseiKbn1
        '
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.AutoSize = True
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Location = New System.Drawing.Point(403, 1)
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Name = "optIryoHojinShotokuKeisanSakuseiKbn1"
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Size = New System.Drawing.Size(57, 19)
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.TabIndex = 1
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Text = "する"
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.UseVisualStyleBackColor = True
        '
        'optIryoHojinShotokuKeisanSakuseiKbn0
        '
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.AutoSize = True
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Location = New System.Drawing.Point(325, 1)
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Name = "optIryoHojinShotokuKeisanSakuseiKbn0"
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Size = New System.Drawing.Size(73, 19)
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.TabIndex = 0
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Text = "しない"
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.UseVisualStyleBackColor = True
        '
        'lblIryoHojinShotokuKeisanSakuseiKbn
        '
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Location = New System.Drawing.Point(15, 2)
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Name = "lblIryoHojinShotokuKeisanSakuseiKbn"
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Size = New System.Drawing.Size(300, 20)
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.TabIndex = 1718
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Text = "医療法人等に係る所得金額の計算書の作成"
        '
        'lblJigyoYoshikiKbn
        '
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = Appearance22
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(348, 7)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1720
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        '
        'cboJigyoYoshikiKbn
        '
        Me.cboJigyoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboJigyoYoshikiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(422, 7)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboJigyoYoshikiKbn.Value = ""
        '
        'pnlFukaShihon
        '
        Me.pnlFukaShihon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlFukaShihon.AutoScroll = True
        Me.pnlFukaShihon.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlFukaShihon.Controls.Add(Me.txt21ShakaiHokenIryoShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine33)
        Me.pnlFukaShihon.Controls.Add(Me.txt03KasanBumpaiChoseiForeignGaku)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo21)
        Me.pnlFukaShihon.Controls.Add(Me.lblKasanBumpaiChoseiForeignGaku2)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine53)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine52)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo22)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine36)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine2)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine51)
        Me.pnlFukaShihon.Controls.Add(Me.txt26SaimuMenjoKessonTokiKojo)
        Me.pnlFukaShihon.Controls.Add(Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1)
        Me.pnlFukaShihon.Controls.Add(Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine55)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine54)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine50)
        Me.pnlFukaShihon.Controls.Add(Me.txtChubuKukoSeibiJumbiKinSonkinsannyu)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal11)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal10)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal9)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine8)
        Me.pnlFukaShihon.Controls.Add(Me.txtTokubetsuJigyoSonkinsannyu)
        Me.pnlFukaShihon.Controls.Add(Me.txtTokubetsuJigyoEkikinsannyu)
        Me.pnlFukaShihon.Controls.Add(Me.txtSaitoshiJumbiKinSonkinsannyu)
        Me.pnlFukaShihon.Controls.Add(Me.txtKukoSeibiJumbiKinSonkinsannyu)
        Me.pnlFukaShihon.Controls.Add(Me.txtNoyochiAsshukuGakuSonkinsannyu)
        Me.pnlFukaShihon.Controls.Add(Me.txtNogyoKeieiJumbiKinSonkinsannyu)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal8)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal7)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal6)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal5)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal4)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal3)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal1)
        Me.pnlFukaShihon.Controls.Add(Me.lblTokubetsuJigyoSonkinsannyuNo)
        Me.pnlFukaShihon.Controls.Add(Me.txtShinKoshoTankoSpecialKojo)
        Me.pnlFukaShihon.Controls.Add(Me.lblTokubetsuJigyoEkikinsannyuNo)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotalNo)
        Me.pnlFukaShihon.Controls.Add(Me.lblSaitoshiJumbiKinSonkinsannyuNo)
        Me.pnlFukaShihon.Controls.Add(Me.lblKukoSeibiJumbiKinSonkinsannyuNo)
        Me.pnlFukaShihon.Controls.Add(Me.lblNoyochiAsshukuGakuSonkinsannyuNo)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine49)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine48)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine47)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine39)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo1)
        Me.pnlFukaShihon.Controls.Add(Me.txt16KariKei)
        Me.pnlFukaShihon.Controls.Add(Me.txt15Shokei)
        Me.pnlFukaShihon.Controls.Add(Me.txtShotokuTotal)
        Me.pnlFukaShihon.Controls.Add(Me.txt27ShotokuKingakuSashihikiKei)
        Me.pnlFukaShihon.Controls.Add(Me.txt24ShotokuKingakuSashihikiKei)
        Me.pnlFukaShihon.Controls.Add(Me.txt23Shokei)
        Me.pnlFukaShihon.Controls.Add(Me.txt20KobutsuShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.txt18SaiKariKei)
        Me.pnlFukaShihon.Controls.Add(Me.txt17GaikokuJigyoKizokuShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.txt07Shokei)
        Me.pnlFukaShihon.Controls.Add(Me.txt01ShotokuKobetsuShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.txtBiko)
        Me.pnlFukaShihon.Controls.Add(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo)
        Me.pnlFukaShihon.Controls.Add(Me.txt06ItenShisanJodoRieki)
        Me.pnlFukaShihon.Controls.Add(Me.txt12TokuteiMokutekiToshihojinSonkinSannyu)
        Me.pnlFukaShihon.Controls.Add(Me.txt14HitekikakugoItenshisanJodoSonshitsu)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine45)
        Me.pnlFukaShihon.Controls.Add(Me.lbl18SaiKariKei2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl16KariKei2)
        Me.pnlFukaShihon.Controls.Add(Me.txt34KobutsuShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.txt33KosanzeiKobutsuKakaku)
        Me.pnlFukaShihon.Controls.Add(Me.txt32SeisanhinShunyu)
        Me.pnlFukaShihon.Controls.Add(Me.txt31KobutsuSanteiShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine46)
        Me.pnlFukaShihon.Controls.Add(Me.txt30GaikokuJigyoShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.txt29KimatsuSoJyugyoinsu)
        Me.pnlFukaShihon.Controls.Add(Me.txt28GaikokuJigyoKimatsuJugyoinsu)
        Me.pnlFukaShihon.Controls.Add(Me.lbl30Yen)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo34)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo33)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo32)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo31)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo30)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo29)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo28)
        Me.pnlFukaShihon.Controls.Add(Me.lbl34KobutsuShotoku4)
        Me.pnlFukaShihon.Controls.Add(Me.lbl34KobutsuShotoku3)
        Me.pnlFukaShihon.Controls.Add(Me.lbl34KobutsuShotoku2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl34KobutsuShotoku5)
        Me.pnlFukaShihon.Controls.Add(Me.lbl34KobutsuShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine44)
        Me.pnlFukaShihon.Controls.Add(Me.lbl33KosanzeiKobutsuKakaku2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl33KosanzeiKobutsuKakaku1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine42)
        Me.pnlFukaShihon.Controls.Add(Me.lbl32SeisanhinShunyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl32SeisanhinShunyu1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine40)
        Me.pnlFukaShihon.Controls.Add(Me.lbl31KobutsuSanteiShotoku2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl31KobutsuSanteiShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.lblKobutsuSaikutsuJigyoShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.lbl30GaikokuJigyoShotoku4)
        Me.pnlFukaShihon.Controls.Add(Me.lbl30GaikokuJigyoShotoku3)
        Me.pnlFukaShihon.Controls.Add(Me.lbl30GaikokuJigyoShotoku2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl30GaikokuJigyoShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine38)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine37)
        Me.pnlFukaShihon.Controls.Add(Me.lbl28GaikokuJigyoKimatsuJugyoinsu2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl28GaikokuJigyoKimatsuJugyoinsu1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl29KimatsuSoJyugyoinsu)
        Me.pnlFukaShihon.Controls.Add(Me.lblGaikokuJigyoKizokuShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.lblNogyoKeieiJumbiKinSonkinsannyuNo)
        Me.pnlFukaShihon.Controls.Add(Me.lblShinKoshoTankoSpecialKojoNo)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo27)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo26)
        Me.pnlFukaShihon.Controls.Add(Me.lbl27ShotokuKingakuSashihikiKei2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl27ShotokuKingakuSashihikiKei3)
        Me.pnlFukaShihon.Controls.Add(Me.lbl27ShotokuKingakuSashihikiKei4)
        Me.pnlFukaShihon.Controls.Add(Me.lbl23ShotokukingakuSashihikiKei)
        Me.pnlFukaShihon.Controls.Add(Me.lbl27ShotokuKingakuSashihikiKei1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl26SaimuMenjoKessonTokiKojo2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl26SaimuMenjoKessonTokiKojo1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine35)
        Me.pnlFukaShihon.Controls.Add(Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine34)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine32)
        Me.pnlFukaShihon.Controls.Add(Me.lbl24ShotokuKingakuSashihikiKei1)
        Me.pnlFukaShihon.Controls.Add(Me.txt22NojiKumiaiHojinShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.txt19RingyoShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo25)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine31)
        Me.pnlFukaShihon.Controls.Add(Me.lbl23Shokei)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo24)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo23)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine30)
        Me.pnlFukaShihon.Controls.Add(Me.lbl22NojiKumiaiHojinShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine29)
        Me.pnlFukaShihon.Controls.Add(Me.lbl21ShakaiHokenIryoShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine28)
        Me.pnlFukaShihon.Controls.Add(Me.lbl20KobutsuShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine27)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine26)
        Me.pnlFukaShihon.Controls.Add(Me.lbl19RingyoShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.lblHikazeiShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine25)
        Me.pnlFukaShihon.Controls.Add(Me.lbl18SaiKariKei1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine24)
        Me.pnlFukaShihon.Controls.Add(Me.lbl17GaikokuJigyoKizokuShotoku)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine23)
        Me.pnlFukaShihon.Controls.Add(Me.lbl16KariKei1)
        Me.pnlFukaShihon.Controls.Add(Me.txt13TokuteiShintakuRiekiSonkinSannyu)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine22)
        Me.pnlFukaShihon.Controls.Add(Me.txt08KaigaiSonshitsuJunbikinReinyu)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine14)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine21)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine11)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine20)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine19)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine18)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine16)
        Me.pnlFukaShihon.Controls.Add(Me.txt10GaikokuJigyoGaikokuHojinZei)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine10)
        Me.pnlFukaShihon.Controls.Add(Me.lbl10GaikokuJigyoGaikokuHojinZei2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl10GaikokuJigyoGaikokuHojinZei1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine9)
        Me.pnlFukaShihon.Controls.Add(Me.lbl09GaikokuJigyoGaikokuHojinzei2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl09GaikokuJigyoGaikokuHojinzei1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine7)
        Me.pnlFukaShihon.Controls.Add(Me.lbl08KaigaiSonshitsuJunbikinReinyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl08KaigaiSonshitsuJunbikinReinyu1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine17)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine15)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine4)
        Me.pnlFukaShihon.Controls.Add(Me.txt04GaikokuhojinZei)
        Me.pnlFukaShihon.Controls.Add(Me.lbl28Nin)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine41)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine43)
        Me.pnlFukaShihon.Controls.Add(Me.lblShihontouKingakuKeisan)
        Me.pnlFukaShihon.Controls.Add(Me.txt09GaikokuJigyoGaikokuHojinzei)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
