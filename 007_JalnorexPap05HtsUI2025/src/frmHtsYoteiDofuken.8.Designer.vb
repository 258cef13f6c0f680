Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '''<summary> 
    '''デザイナーサポートに必要なメソッドです。
    ''' コード エディターを使用してこのメソッドを変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough(), System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1804")> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.pnlHtsC06 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtHojinNozeichiAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.lblSashihikiHojinZeiGakuCalcSig1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiHojinZeiGakuCalc1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl14Calc13 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblZeigakuKojoCyokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNoZeigakuKojoCyokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlHeadNew = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine115 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadZenKimatsuShihonGassan2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadZenKimatsuShihonKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeadZenKimatsuShihonKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHeadZenKimatsuShihonGassan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine114 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine116 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine117 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine118 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadZenKimatsuShihonKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadZenKimatsuShihonGassan1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeadZenKimatsuShihonKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine100 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine92 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku24_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku23_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihohouzinTokubetsuzeiTitle = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku24_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihohouzinTokubetsuzei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtZennenMeisaiNoufuHojinzeiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lbl14Calc14 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl14CalcSig05 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku49CalcSig00 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl40Calc36 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.txtZennenMeisaiTodofukenKifuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNoZennenMeisaiTodofukenKifuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblZennenMeisaiTodofukenKifuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine94 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtZennenJigyoTokuteiKifuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblZennenJigyoTokuteiKifuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtJimushoName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.lblHojinNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHojinNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblKeiriSekininshaFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKeiriSekininshaFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine78 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine132 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadZenkiShisanTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadZenkiShisanTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeadZenkiShisanTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine95 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKanyoZeirishiTel = New Jalnorex.Pap05.Framework.UI.JalnorexTelEditor
        Me.txtHeadTel = New Jalnorex.Pap05.Framework.UI.JalnorexTelEditor
        Me.txtKingaku02 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtEltaxTeishutsusakiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.picEtaxMark = New Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
        Me.txtChihoHouzinTokubetsu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku21 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku20 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku19 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku18 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine180 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine133 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine91 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine86 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine134 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine76 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine126 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine101 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine87 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine85 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine68 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine67 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl14Calc12 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl14Calc11 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl14Calc111 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl14Calc10 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl14Calc09 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine77 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShotokuKingakuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNofuChihoHojin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSozeiKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasokeiriKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTotalChihoHojin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.No48Label = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.No47Label = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.No46Label = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo45Tsuika = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl48Calc5 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl48Calc4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl48Calc2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl48Calc3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl48Calc1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNofuChihohouzin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSozeiJouyaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasoukeiriKoujogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine136 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine135 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine130 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine129 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine128 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTotalChihohouzinCalc3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTotalChihohouzinCalc4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblTotalChihohouzinCalc2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblTotalChihohouzin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShunyuwariZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShotokuwariZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLabel8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShunyuwariZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShotokuwariZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShunyuwariKazei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShotokuwariKazei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShunyuwariChihouhouzin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShotokuwariChihouhouzin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo44Tsuika = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo43Tsuika = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine127 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine125 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine124 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine123 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine122 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeiritsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKazeihyojun2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTekiyo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine105 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine121 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl22Calc23 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl22CalcSig04 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo23Tsuika = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.txtChihoHouzinTokubetsuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNo22Tsuika = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblChihohouzinTokubetsuzeiCalc2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl22Calc48 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblChihohoujinTokubetsuzeiCalc1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChihohouzinZenzigyouneTsuki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine120 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine187 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine119 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine113 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZenJigyoNendoChihoHouzinCalc = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenJigyoNendoChihoHouzin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeadZeiJimusho = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblKingaku21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku20 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku19 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku18 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadJimusho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlKoban34New = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblKingaku34New = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlKoban33New = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblKingaku33New = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlKoban33Old = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblKingaku33 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlHeadOld = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine112 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine111 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine108 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine103 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine102 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadShihon1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadShihon2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadShihonKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadShihonKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadTsumitateKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadShihonTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeadShihonKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtHeadShihonKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHeadTsumitateKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHeadShihonTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShomeiOshiin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShinkokuToDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtShinkokuFromDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtZeiRitsu36 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZeiRitsu34 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZeiRitsu32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku39 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku38 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku13 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZennenMeisaiForeignShotokuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku11 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku08b = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku08a = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKintoMotoKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiGaku36 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiGaku35 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiGaku34 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiGaku33 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiGaku32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiGaku31 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShotokuKingakuKazeihyoujun = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiGaku25 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZenJigyoZeiMonth = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyoZeiShunyuMonth = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyoZeiShihonMonth = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyoZeiFukakachiMonth = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyoZeiShotokuMonth = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txt02Bunbo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTsukiSu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtToDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtFromDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtHeadHojin = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.txtHeadAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.txtHeadAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.lblTo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKingaku16 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku40 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku37 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku36 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku34 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku24 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku22 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku17 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku15 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku45 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku44 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku43 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku42 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku41 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine64 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine96 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtZeirishiName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.lblZeirishiName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine90 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblBiko = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine89 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTusanOyaHojinJigyoNendoKikan2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTusanOyaHojinJigyoNendoKikan1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyoNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku45 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine80 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl16Calc15 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl16CalcSig = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl16Calc14 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl14CalcSig04 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl14CalcSig03 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl14CalcSig06 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl14CalcSig02 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl14CalcSig01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZennenMeisaiForeignShotokuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine71 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine182 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine178 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblNo38 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku37 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine177 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHojinZeiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl07CalcSig = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl07Calc05 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl07Calc04 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku07 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine202 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine201 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku25 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl04CalcSig = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl04Calc03 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl04Calc02 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl02Calc01 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl02Bunbo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl02Bunshi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl02CalcSig = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku02 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl01Calc16 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku01Note = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine200 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTekiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine198 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine197 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblJigyoZeiMeisaiu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine196 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine195 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl22CalcSig01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl22CalcSig02 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl22CalcSig03 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl24CalcSig01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl24Calc23 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl24Calc22 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl22Calc21 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl22Calc20 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl22Calc19 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl22Calc18 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl21Calc44 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl20Calc43 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl19Calc42 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl18Calc41 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblJigyoZei21Note = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyoZei20Note = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyoZei19Note = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine194 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku23_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine193 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine192 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine191 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine190 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine189 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblNo24 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo23 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo22 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo21 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine188 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblJigyoZei18Note = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl17Calc40 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblJigyoZei17Note = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine186 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine185 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTitleDofukenminZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTitleJigyoZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine184 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblPlate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo32 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo31 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo28Tsuika = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo25 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine110 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTsuki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine109 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine107 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine106 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKingaku23 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKingaku06 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku05 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine104 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKintoWari = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku16 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku44 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblUchi40 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblUchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku41 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine84 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku42 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine83 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine82 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine81 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine79 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl40Calc39 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku49CalcSig02 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku49CalcSig01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl40Calc38 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl40Calc37 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine75 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku40 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku39 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku38 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo45 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine74 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine73 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lbl37Calc36a = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl37Calc34a = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl37CalcSig03 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl37CalcSig02 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl37CalcSig01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbl37Calc32a = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lbl37Calc29a = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo09 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo07 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo06 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo05 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo04 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo03 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo02 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku09 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku08 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku04 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku03 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine72 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine70 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine69 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine66 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine65 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine63 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblPct36 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblPct34 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblPct32 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo44 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo43 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo42 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo41 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo40 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo39 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo33 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo37 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo36 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblNo35 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShunyuWari = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShihonWari = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFukaKachiWari = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine60 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku36 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku35 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku32 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku31 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo01 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblNo34 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblShotokuKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKingaku01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShotokuZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKazeiHyojun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku17 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFrom = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblConj1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblConj2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyoZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtHeadKeiriName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadKeiriName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeadDaiName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.lblHeadDaiName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeadDaiFuri = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.lblHeadDaiFuri = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadHojinFuri = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadHonjiName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeadHojinFuri = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtHeadShumoku = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.lblHeadShumoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadYMD2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadShinkokuYMD = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadTono = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadShori2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadShinkokuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadHojinNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadSeiri = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtHeadSeiri = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtHeadJimusho = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtHeadHojinNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtHeadShinkokuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblHeadAddress = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHeadTel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtBiko = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.lblZenJigyoNendoTsukisu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKanyozeirishiTel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadHasshinYMD = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadTsushinHidukeIn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeadKakuninIn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine173 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine183 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine174 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine179 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine205 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine175 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine176 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine97 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine98 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine99 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlKoban34Old = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblKingaku34 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblPlate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtJigyoDateFr = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyoDateTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtEltaxTeishutsusaki = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblEltaxTeishutsusaki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYoteiShinkokuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTotalChihoHojin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku43 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.btnShozichiTeisei = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.lblHeadAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.ldlToDoFuKenSerect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.cboToDoFuKen = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFormTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.ZeimuJimushoGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.pnlScroll = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.guiEltaxTeishutsusaki = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlHtsC06.SuspendLayout()
        Me.pnlHeadNew.SuspendLayout()
        CType(Me.txtHeadZenKimatsuShihonKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadZenKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadZenKimatsuShihonKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZennenMeisaiNoufuHojinzeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZennenMeisaiTodofukenKifuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZennenJigyoTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadZenkiShisanTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoHouzinTokubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKingakuZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuChihoHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeiKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasokeiriKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalChihoHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuwariZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuwariZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuwariZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuwariKazei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuwariKazei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoHouzinTokubetsuZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihohouzinZenzigyouneTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadZeiJimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKoban34New.SuspendLayout()
        Me.pnlKoban33New.SuspendLayout()
        Me.pnlKoban33Old.SuspendLayout()
        Me.pnlHeadOld.SuspendLayout()
        CType(Me.txtHeadShihonKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadShihonKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadShihonTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkokuToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkokuFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiRitsu36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiRitsu34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiRitsu32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZennenMeisaiForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku08b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku08a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoMotoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiGaku36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiGaku35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiGaku34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiGaku33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiGaku32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiGaku31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKingakuKazeihyoujun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiGaku25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenJigyoZeiMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoZeiShunyuMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoZeiShihonMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoZeiFukakachiMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoZeiShotokuMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt02Bunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsukiSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKoban34Old.SuspendLayout()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlScroll.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 101
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 973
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
        Me.lblKoteiGuide.TabIndex = 100
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'pnlHtsC06
        '
        Me.pnlHtsC06.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsC06.Controls.Add(Me.txtHojinNozeichiAddress2)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihikiHojinZeiGakuCalcSig1)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihikiHojinZeiGakuCalc1)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsC06.Controls.Add(Me.lbl14Calc13)
        Me.pnlHtsC06.Controls.Add(Me.lblZeigakuKojoCyokaGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblNoZeigakuKojoCyokaGaku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine61)
        Me.pnlHtsC06.Controls.Add(Me.pnlHeadNew)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine92)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku24_2)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku23_2)
        Me.pnlHtsC06.Controls.Add(Me.lblChihohouzinTokubetsuzeiTitle)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku24_1)
        Me.pnlHtsC06.Controls.Add(Me.lblChihohouzinTokubetsuzei)
        Me.pnlHtsC06.Controls.Add(Me.txtZennenMeisaiNoufuHojinzeiKbn)
        Me.pnlHtsC06.Controls.Add(Me.lbl14Calc14)
        Me.pnlHtsC06.Controls.Add(Me.lbl14CalcSig05)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku49CalcSig00)
        Me.pnlHtsC06.Controls.Add(Me.lbl40Calc36)
        Me.pnlHtsC06.Controls.Add(Me.txtZennenMeisaiTodofukenKifuKojoGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblNoZennenMeisaiTodofukenKifuKojoGaku)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
    End Sub

End Class
