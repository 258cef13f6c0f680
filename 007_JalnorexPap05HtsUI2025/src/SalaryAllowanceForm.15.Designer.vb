Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsB06x24
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.pnlMiddleRight = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine85 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine66 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine80 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine68 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine78 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine60 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine67 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai3KuruminEruboshiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai2KuruminEruboshiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai1KuruminEruboshiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.chkDai3KuruminEruboshiRateGaitoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.chkDai2KuruminEruboshiRateGaitoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.optTekiyoKbn22 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.chkDai1KuruminEruboshiRateGaitoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.optTekiyoKbn20 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optTekiyoKbn21 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.lblHojinTokizeiKojoKanogakuResult3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiZeigakuKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiZeigakuKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtTokiZeigakuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTokiZeigakuKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkikurikoshibun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine87 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine86 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine84 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine83 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine82 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine81 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3KuruminEruboshiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3KuruminEruboshiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3KuruminEruboshiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2KuruminEruboshiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2KuruminEruboshiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2KuruminEruboshiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1KuruminEruboshiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1KuruminEruboshiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1KuruminEruboshiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3KuruminEruboshiRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTekiyoKbn22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2KuruminEruboshiRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1KuruminEruboshiRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTekiyoKbn21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTekiyoKbn20 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinZeiGakuCalc21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lblHojinZeiChokaKoseiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.linHojinTokiKijungaku = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHojinTokiKijungaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinTokiKijungaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinTokiKijungaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinSpecialKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinSpecialKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinZeiChokaKoseiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinTokizeiKojoKanogakuResult2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinTokizeiKojoKanogakuResult1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHojinSpecialKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinZeiChokaKoseiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinTokizeiKojoKanogakuResult = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinTokiKijungaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblHojinTokiKijungaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHojinSpecialKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinZeiChokaKoseiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinTokizeiKojoKanogakuResultNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinTokiKijungakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKoyoshaKyuyoShikyuZokaGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKojoTaishoKyuyoZokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoKyuyoZokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKojoTaishoKyuyoZokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKoyoshaKyuyoShikyuZokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine64 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoTaishoKyuyoZokaGakuYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoKyuyoZokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlMiddle = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linMiddle1Right = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblMiddle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine63 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlTopRight = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.chkMultiStakeHolderKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtTekiyoKahiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTekiyoKahiKbnNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTekiyoKahiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.pnlTopLeft = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblKimatsujugyoinSu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsujugyoinSuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKimatsujugyoinSu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKimatsujugyoinSuNin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKimatsuShihonkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine69 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine72 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine73 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine74 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKimatsuShihonkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuShihonkinGakuYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine75 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKimatsuShihonkinGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine76 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine77 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlMiddleLeft = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiGakuYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.linlblKyoikuKunrenhiZokaRate = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKyoikuKunrenhiZokaRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiZokaRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiZokaRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiZokaRate4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiZokaGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiZokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiZokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHikakuKyoikuKunrenhiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHikakuKyoikuKunrenhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKyoikuKunrenhiZokaRate = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtKyoikuKunrenhiZokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHikakuKyoikuKunrenhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyoikuKunrenhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKyoikuKunrenhiZokaRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiZokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHikakuKyoikuKunrenhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyoikuKunrenhiCalc = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKoyoshaKyuyoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKoyoshaKyuyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChoseiKoyoshaKyuyoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiKoyoshaKyuyoGakuYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linlblKeizokuKoyoshaKyuyoShikyuZokaRate = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linKoyoshaKyuyoShikyuZokaRate = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKoyoshaKyuyoShikyuZokaRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKoyoshaKyuyoShikyuZokaRate = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine70 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChoseiHikakuKoyoshaKyuyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChoseiKoyoshaKyuyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChoseiKoyoshaKyuyoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShikyuZokaKoyoshaKyuyoZokaGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiKoyoshaKyuyoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShikyuZokaKoyoshaKyuyoZokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShikyuZokaKoyoshaKyuyoZokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShikyuZokaKoyoshaKyuyoZokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHikakuKoyoShaKyuyoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHikakuKoyoShaKyuyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKoyoshaKyuyoGakuYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHikakuKoyoShaKyuyoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKoyoshaKyuyoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHikakuKoyoShaKyuyoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiKoyoshaKyuyoCalc2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChoseiKoyoshaKyuyoCalc1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaRate4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoyoshaKyuyoShikyuZokaRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlMiddleRight.SuspendLayout()
        CType(Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKurikoshiZeigakukojoKanoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiTokiKurikoshiZeigakuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai3TekiyoZeigakuKojoGendoGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai3KuruminEruboshiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai2TekiyoZeigakuKojoGendoGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai2KuruminEruboshiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai1TekiyoZeigakuKojoGendoGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai1KuruminEruboshiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai3KuruminEruboshiRateGaitoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai2KuruminEruboshiRateGaitoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai1KuruminEruboshiRateGaitoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiZeigakuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZeugakuChoseimaeHojinzeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinSpecialKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZeiChokaKoseiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokizeiKojoKanogakuResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokiKijungaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoyoshaKyuyoShikyuZokaKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoKyuyoZokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMiddle.SuspendLayout()
        Me.pnlTopRight.SuspendLayout()
        CType(Me.chkMultiStakeHolderKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyoKahiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.pnlTopLeft.SuspendLayout()
        CType(Me.txtKimatsujugyoinSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuShihonkinGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMiddleLeft.SuspendLayout()
        CType(Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeizokuKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoikuKunrenhiZokaRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoikuKunrenhiZokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikakuKyoikuKunrenhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoikuKunrenhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoyoshaKyuyoShikyuZokaRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShikyuZokaKoyoshaKyuyoZokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseiHikakuKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseiKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikakuKoyoShaKyuyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 52
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(708, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "別表六(二十四)　給与等の支給額が増加した場合の法人税額の特別控除に関する明細書"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 516)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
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
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'pnlMiddleRight
        '
        Me.pnlMiddleRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine85)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine66)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine80)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine68)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine78)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine58)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine60)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine57)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine67)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine56)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine54)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine59)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine53)
        Me.pnlMiddleRight.Controls.Add(Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku)
        Me.pnlMiddleRight.Controls.Add(Me.txtZenkiKurikoshiZeigakukojoKanoGaku)
        Me.pnlMiddleRight.Controls.Add(Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku)
        Me.pnlMiddleRight.Controls.Add(Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku)
        Me.pnlMiddleRight.Controls.Add(Me.txtZenkiTokiKurikoshiZeigakuKojoGaku)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai3TekiyoZeigakuKojoGendoGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai3KuruminEruboshiRate)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai2TekiyoZeigakuKojoGendoGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai2KuruminEruboshiRate)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai1TekiyoZeigakuKojoGendoGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai1KuruminEruboshiRate)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2)
        Me.pnlMiddleRight.Controls.Add(Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2)
        Me.pnlMiddleRight.Controls.Add(Me.chkDai3KuruminEruboshiRateGaitoKbn)
        Me.pnlMiddleRight.Controls.Add(Me.chkDai2KuruminEruboshiRateGaitoKbn)
        Me.pnlMiddleRight.Controls.Add(Me.optTekiyoKbn22)
        Me.pnlMiddleRight.Controls.Add(Me.chkDai1KuruminEruboshiRateGaitoKbn)
        Me.pnlMiddleRight.Controls.Add(Me.optTekiyoKbn20)
        Me.pnlMiddleRight.Controls.Add(Me.optTekiyoKbn21)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokizeiKojoKanogakuResult3)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23)
        Me.pnlMiddleRight.Controls.Add(Me.lblTokiZeigakuKojoGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.lblTokiZeigakuKojoGaku1)
        Me.pnlMiddleRight.Controls.Add(Me.txtTokiZeigakuKojoGaku)
        Me.pnlMiddleRight.Controls.Add(Me.lblTokiZeigakuKojoGakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiKurikoshiZeigakukojoKanoGaku3)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiKurikoshiZeigakukojoKanoGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiKurikoshiZeigakukojoKanoGaku1)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblZenkikurikoshibun)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine87)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine86)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine84)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine83)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine82)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine81)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoZeigakuKojoGendoGaku23)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoZeigakuKojoGendoGaku21)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3KuruminEruboshiRate1)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3KuruminEruboshiRate3)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoZeigakuKojoGendoGaku22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3KuruminEruboshiRate2)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoZeigakuKojoGendoGaku23)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoZeigakuKojoGendoGaku21)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2KuruminEruboshiRate1)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2KuruminEruboshiRate3)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoZeigakuKojoGendoGaku22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2KuruminEruboshiRate2)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoZeigakuKojoGendoGaku23)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoZeigakuKojoGendoGaku21)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1KuruminEruboshiRate1)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1KuruminEruboshiRate3)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoZeigakuKojoGendoGaku22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1KuruminEruboshiRate2)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3KuruminEruboshiRateNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoZeigakuKojoGendoGaku2No)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No)
        Me.pnlMiddleRight.Controls.Add(Me.lblTekiyoKbn22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2KuruminEruboshiRateNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoZeigakuKojoGendoGaku2No)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1KuruminEruboshiRateNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoZeigakuKojoGendoGaku2No)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine48)
        Me.pnlMiddleRight.Controls.Add(Me.lblTekiyoKbn21)
        Me.pnlMiddleRight.Controls.Add(Me.lblTekiyoKbn20)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinZeiGakuCalc21)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine55)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21)
        Me.pnlMiddleRight.Controls.Add(Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinZeugakuChoseimaeHojinzeiGaku3)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine34)
        Me.pnlMiddleRight.Controls.Add(Me.txtHojinZeugakuChoseimaeHojinzeiGaku)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinZeiChokaKoseiGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.linHojinTokiKijungaku)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokiKijungaku4)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokiKijungaku2)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokiKijungaku3)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinZeugakuChoseimaeHojinzeiGaku2)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinZeugakuChoseimaeHojinzeiGaku1)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinSpecialKojoGaku2)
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
    End Sub

End Class
End Namespace
