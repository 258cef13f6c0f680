Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    '++++++++++++++++++++++++++++++++++++++++++++++++++
    '　コントロールの初期化処理
    '++++++++++++++++++++++++++++++++++++++++++++++++++
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlHtsC20_4
        '
        Me.pnlHtsC20_4.Controls.Add(Me.lblKazeiHyojunHojinzeigaku1_1)
        Me.pnlHtsC20_4.Controls.Add(Me.txtZanyoZaisamBumpaiDate)
        Me.pnlHtsC20_4.Controls.Add(Me.lblZanyoZaisamBumpaiDate2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblZanyoZaisamBumpaiDate1)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKaisaniDate)
        Me.pnlHtsC20_4.Controls.Add(Me.lbKaisaniDate)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine156)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine151)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo8)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine92)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine113)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKanpuSeikyuZeigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.txtNofuShityosonminzei)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKessanKakuteiDate)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine78)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo23)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo22)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo21)
        Me.pnlHtsC20_4.Controls.Add(Me.pnlKoban2New)
        Me.pnlHtsC20_4.Controls.Add(Me.pnlKoban2Old)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKouzaShurui)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKouzaBango)
        Me.pnlHtsC20_4.Controls.Add(Me.txtShiten)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGinko)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine85)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine94)
        Me.pnlHtsC20_4.Controls.Add(Me.txtShitoHitokuKingaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.txtShinkokuKigenEntyoShobunUmu)
        Me.pnlHtsC20_4.Controls.Add(Me.txtHojinShinkokuShurui)
        Me.pnlHtsC20_4.Controls.Add(Me.lblHito1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblHito2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtCalcKikanTo)
        Me.pnlHtsC20_4.Controls.Add(Me.txtCalcKikanFrom)
        Me.pnlHtsC20_4.Controls.Add(Me.txtNofuToukiKintoWarigaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.txtNofuToukiHojinzeiWarigaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKouzaBango)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShiteiToshiShinkokuKeisan1)
        Me.pnlHtsC20_4.Controls.Add(Me.txtTyoshuYuyoZeigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTyoshuYuyoZeigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKanpuSeikyuZeigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine112)
        Me.pnlHtsC20_4.Controls.Add(Me.YenLabel4)
        Me.pnlHtsC20_4.Controls.Add(Me.lblHojinShinkokuShurui2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblHojinShinkokuShurui1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKanpuKinyukikan3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKanpuKinyukikan2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKanpuKinyukikan1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine111)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine109)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine110)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKintoWarigaku8)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJugyoinsu8)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGetsusu8)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKuCode8)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKbn8)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine108)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKintoWarigaku7)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJugyoinsu7)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGetsusu7)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKuCode7)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKbn7)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine107)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKintoWarigaku6)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJugyoinsu6)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGetsusu6)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKuCode6)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKbn6)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine106)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKintoWarigaku5)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJugyoinsu5)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGetsusu5)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKuCode5)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKbn5)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine105)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKintoWarigaku4)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJugyoinsu4)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGetsusu4)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKuCode4)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKbn4)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine104)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKintoWarigaku3)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJugyoinsu3)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGetsusu3)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKuCode3)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKbn3)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine103)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKintoWarigaku2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJugyoinsu2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGetsusu2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKuCode2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKbn2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTyukanShinkokuKeisanKikan3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTyukanShinkokuKeisanKikan2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTyukanShinkokuKeisanKikan1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine102)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKessanKakuteiDate)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine101)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine100)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine98)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine97)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine96)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine95)
        Me.pnlHtsC20_4.Controls.Add(Me.YenLabel3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKintoWarigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKintoWarigaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine93)
        Me.pnlHtsC20_4.Controls.Add(Me.lblHito4)
        Me.pnlHtsC20_4.Controls.Add(Me.lblJugyoinsu)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJugyoinsu1)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGetsusu1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblGetsusu)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine90)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKuCode1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKuCode)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKbn)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine89)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKbn1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShiteiToshiShinkokuKeisan2)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine82)
        Me.pnlHtsC20_4.Controls.Add(Me.lblGokei)
        Me.pnlHtsC20_4.Controls.Add(Me.txtTogaiHojinAllJugyoinsuGokei)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine86)
        Me.pnlHtsC20_4.Controls.Add(Me.txtTogaiShityosonJugyoinsuGokei)
        Me.pnlHtsC20_4.Controls.Add(Me.txtZeiritsuTekiyoJugyoinsuGokei)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJimuJigyoShozaiti2)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine84)
        Me.pnlHtsC20_4.Controls.Add(Me.txtMeisho2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtTogaiShityosonJugyoinsu2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtZeiritsuTekiyoJugyoinsu2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblHito3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShozaiti)
        Me.pnlHtsC20_4.Controls.Add(Me.lblMeisho)
        Me.pnlHtsC20_4.Controls.Add(Me.txtJimuJigyoShozaiti1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine81)
        Me.pnlHtsC20_4.Controls.Add(Me.txtMeisho1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTogaiShityosonJimushoJigyosho)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTogaiHojinAllJugyoinsu)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTogaiShityosonJugyoinsu2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTogaiShityosonJugyoinsu1)
        Me.pnlHtsC20_4.Controls.Add(Me.txtTogaiShityosonJugyoinsu1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblBunkatsuKijun)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine79)
        Me.pnlHtsC20_4.Controls.Add(Me.lblZeiritsuTekiyoJugyoinsu3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblZeiritsuTekiyoJugyoinsu2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblZeiritsuTekiyoJugyoinsu1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine77)
        Me.pnlHtsC20_4.Controls.Add(Me.txtZeiritsuTekiyoJugyoinsu1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine76)
        Me.pnlHtsC20_4.Controls.Add(Me.txtSashihiki)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSashihiki2)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine75)
        Me.pnlHtsC20_4.Controls.Add(Me.txtMikomiNofugaku)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine71)
        Me.pnlHtsC20_4.Controls.Add(Me.ShoriLabelNo18)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNofuShityosonminzei2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtNofuKintoWarigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.txtNofuToukiKintoWarigaku2)
        Me.pnlHtsC20_4.Controls.Add(Me.ShoriLabelNo17)
        Me.pnlHtsC20_4.Controls.Add(Me.ShoriLabelNo16)
        Me.pnlHtsC20_4.Controls.Add(Me.txtSanteiKikanGetsusu3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSanteiKikanGetsusu2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSanteiKikanGetsusu4)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine72)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSanteiKikanGetsusu3)
        Me.pnlHtsC20_4.Controls.Add(Me.ShoriLabelNo15)
        Me.pnlHtsC20_4.Controls.Add(Me.txtSanteiKikanGetsusu2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblmm2)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine69)
        Me.pnlHtsC20_4.Controls.Add(Me.txtSanteiKikanGetsusu1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNofuKintoWarigaku2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKintoWarigaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNofuKintoWarigaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSanteiKikanGetsusu1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo14)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine65)
        Me.pnlHtsC20_4.Controls.Add(Me.txtNofuHojinzeiWarigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo13)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine64)
        Me.pnlHtsC20_4.Controls.Add(Me.txtSozeiHojinzeiWrigakuKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSozeiHojinzeiWrigakuKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo12)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine61)
        Me.pnlHtsC20_4.Controls.Add(Me.txtNofuToukiHojinzeiWarigaku2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNofuToukiHojinzeiWarigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo11)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine58)
        Me.pnlHtsC20_4.Controls.Add(Me.txtSashihikiHojizeiWarigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSashihikiHojizeiWarigaku2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSashihikiHojizeiWarigaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine55)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKasoKeiriHojinzeiKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKasoKeiriHojinzeiKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo9)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine52)
        Me.pnlHtsC20_4.Controls.Add(Me.txtGaikokuHojinzeiKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.lblGaikokuHojinzeiKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine47)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKazeiHyojunHojinzeigaku1_3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblEn2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKazeiHyojunHojinzeigaku2_3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKakko4)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKazeiHyojunHojinzeigaku2_5)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKazeiHyojunHojinzeigaku2_4)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKakko3)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine45)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKazeiHyojunHojinzeigaku2_3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKazeiHyojunHojinzeigaku2_2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKazeiHyojunHojinzeigaku2_1)
        Me.pnlHtsC20_4.Controls.Add(Me.CorpTaxStandardAmount2Editor)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo6)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKazeiHyojunHojinzeigaku1_1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTaishokuNenkinHojinzeigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo5)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine43)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKanpuHojinzeigakuKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo4)
        Me.pnlHtsC20_4.Controls.Add(Me.txtKanpuHojinzeigakuKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine40)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo3)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine37)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo2)
        Me.pnlHtsC20_4.Controls.Add(Me.txtHojinzeigakuTokubetsuKojo)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShitoHitokuKingaku2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNo1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine28)
        Me.pnlHtsC20_4.Controls.Add(Me.txtShitoHitokuKingaku2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblEn1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShitoHitokuKingaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKazeiHyojun)
        Me.pnlHtsC20_4.Controls.Add(Me.lblTekiyo)
        Me.pnlHtsC20_4.Controls.Add(Me.lblZeigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine26)
        Me.pnlHtsC20_4.Controls.Add(Me.lblDojyoSotogaku1_3)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine36)
        Me.pnlHtsC20_4.Controls.Add(Me.lblHojinzeiWarigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine19)
        Me.pnlHtsC20_4.Controls.Add(Me.CorpTaxStandardAmount1Editor)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine27)
        Me.pnlHtsC20_4.Controls.Add(Me.lblZeiritsu)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKakko1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKakko2)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine31)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNofuHojinzeiWarigaku2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNofuHojinzeiWarigaku1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine66)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine70)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNofuShityosonminzei1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine80)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine83)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine87)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine88)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine91)
        Me.pnlHtsC20_4.Controls.Add(Me.lblYokukiTyukanShinkokuYohi1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblYokukiTyukanShinkokuYohi2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShinkokuKigenEntyoShobunUmu1)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShinkokuKigenEntyoShobunUmu2)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShinkokuKigenEntyoShobunUmu3)
        Me.pnlHtsC20_4.Controls.Add(Me.lblGinko)
        Me.pnlHtsC20_4.Controls.Add(Me.lblShiten)
        Me.pnlHtsC20_4.Controls.Add(Me.lblSashihiki1)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine74)
        Me.pnlHtsC20_4.Controls.Add(Me.lblMikomiNofugaku)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine73)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine68)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine67)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine142)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine42)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine39)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine32)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine41)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine38)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine30)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine62)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine59)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine50)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine49)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine63)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine60)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine57)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine54)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine51)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine48)
        Me.pnlHtsC20_4.Controls.Add(Me.lblNofuToukiKintoWarigaku)
        Me.pnlHtsC20_4.Controls.Add(Me.lblForeignShotokuKojoGakuNo)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine134)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine164)
        Me.pnlHtsC20_4.Controls.Add(Me.lblForeignShotokuKojoGaku)
        Me.pnlHtsC20_4.Controls.Add(Me.JalnorexLine56)
        Me.pnlHtsC20_4.Controls.Add(Me.lblKazeiHyojunHojinzeigaku2_1)
        Me.pnlHtsC20_4.Location = New System.Drawing.Point(1, 354)
        Me.pnlHtsC20_4.Name = "pnlHtsC20_4"
        Me.pnlHtsC20_4.Size = New System.Drawing.Size(824, 1159)
        Me.pnlHtsC20_4.TabIndex = 3
        '
        'cboYokukiTyukanShinkokuYohi
        '
        Me.cboYokukiTyukanShinkokuYohi.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboYokukiTyukanShinkokuYohi.ControlEffect = GrapeCity.Win.Input.ControlEffect.Button
        Me.cboYokukiTyukanShinkokuYohi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.cboYokukiTyukanShinkokuYohi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYokukiTyukanShinkokuYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokukiTyukanShinkokuYohi.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "要", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "否", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True)})
        Me.cboYokukiTyukanShinkokuYohi.Location = New System.Drawing.Point(763, 947)
        Me.cboYokukiTyukanShinkokuYohi.Name = "cboYokukiTyukanShinkokuYohi"
        Me.cboYokukiTyukanShinkokuYohi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboYokukiTyukanShinkokuYohi.Size = New System.Drawing.Size(40, 21)
        Me.cboYokukiTyukanShinkokuYohi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.cboYokukiTyukanShinkokuYohi.TabIndex = 96
        Me.cboYokukiTyukanShinkokuYohi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboYokukiTyukanShinkokuYohi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboYokukiTyukanShinkokuYohi.Value = ""
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(464, 1)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 560)
        Me.JalnorexLine24.TabIndex = 1651
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.LeftBottomRight
        Me.JalnorexLine53.Location = New System.Drawing.Point(461, 401)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(149, 27)
        Me.JalnorexLine53.TabIndex = 1778
        Me.JalnorexLine53.TabStop = False
        '
        'lblNo10
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = Appearance1
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(446, 402)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(18, 26)
        Me.lblNo10.TabIndex = 1774
        Me.lblNo10.Text = "⑫"
        '
        'lblSashihiki3
        '
        Me.lblSashihiki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihiki3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihiki3.IsEllipse = True
        Me.lblSashihiki3.Location = New System.Drawing.Point(124, 696)
        Me.lblSashihiki3.Name = "lblSashihiki3"
        Me.lblSashihiki3.Size = New System.Drawing.Size(15, 15)
        Me.lblSashihiki3.TabIndex = 2055
        Me.lblSashihiki3.TabStop = False
        Me.lblSashihiki3.Text = "21"
        Me.lblSashihiki3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMikomiNofugakuNo
        '
        Me.lblMikomiNofugakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofugakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMikomiNofugakuNo.IsEllipse = True
        Me.lblMikomiNofugakuNo.Location = New System.Drawing.Point(661, 670)
        Me.lblMikomiNofugakuNo.Name = "lblMikomiNofugakuNo"
        Me.lblMikomiNofugakuNo.Size = New System.Drawing.Size(15, 15)
        Me.lblMikomiNofugakuNo.TabIndex = 2054
        Me.lblMikomiNofugakuNo.TabStop = False
        Me.lblMikomiNofugakuNo.Text = "21"
        Me.lblMikomiNofugakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZeigakuKojoCyokaGakuNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoCyokaGakuNo.Appearance = Appearance2
        Me.lblZeigakuKojoCyokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoCyokaGakuNo.Location = New System.Drawing.Point(446, 290)
        Me.lblZeigakuKojoCyokaGakuNo.Name = "lblZeigakuKojoCyokaGakuNo"
        Me.lblZeigakuKojoCyokaGakuNo.Size = New System.Drawing.Size(18, 26)
        Me.lblZeigakuKojoCyokaGakuNo.TabIndex = 2053
        Me.lblZeigakuKojoCyokaGakuNo.Text = "⑧"
        '
        'lblZeigakuKojoCyokaGaku
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoCyokaGaku.Appearance = Appearance3
        Me.lblZeigakuKojoCyokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoCyokaGaku.JustifyFull = True
        Me.lblZeigakuKojoCyokaGaku.JustifyPaddingLeft = 10
        Me.lblZeigakuKojoCyokaGaku.JustifyPaddingRight = 180
        Me.lblZeigakuKojoCyokaGaku.Location = New System.Drawing.Point(3, 289)
        Me.lblZeigakuKojoCyokaGaku.Name = "lblZeigakuKojoCyokaGaku"
        Me.lblZeigakuKojoCyokaGaku.Size = New System.Drawing.Size(442, 27)
        Me.lblZeigakuKojoCyokaGaku.TabIndex = 2052
        Me.lblZeigakuKojoCyokaGaku.Text = "税額控除超過額相当額の加算額"
        '
        'JalnorexLine165
        '
        Me.JalnorexLine165.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine165.Location = New System.Drawing.Point(2, 316)
        Me.JalnorexLine165.Name = "JalnorexLine165"
        Me.JalnorexLine165.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine165.TabIndex = 2049
        Me.JalnorexLine165.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(610, 1)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 527)
        Me.JalnorexLine20.TabIndex = 1650
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine166
        '
        Me.JalnorexLine166.LineType = Framework.UI.JalnorexLine.LineTypes.LeftBottomRight
        Me.JalnorexLine166.Location = New System.Drawing.Point(461, 289)
        Me.JalnorexLine166.Name = "JalnorexLine166"
        Me.JalnorexLine166.Size = New System.Drawing.Size(149, 27)
        Me.JalnorexLine166.TabIndex = 2051
        Me.JalnorexLine166.TabStop = False
        '
        'JalnorexLine167
        '
        Me.JalnorexLine167.LineType = Framework.UI.JalnorexLine.LineTypes.LeftBottomRight
        Me.JalnorexLine167.Location = New System.Drawing.Point(609, 289)
        Me.JalnorexLine167.Name = "JalnorexLine167"
        Me.JalnorexLine167.Size = New System.Drawing.Size(70, 27)
        Me.JalnorexLine167.TabIndex = 2050
        Me.JalnorexLine167.TabStop = False
        '
        'lblNo20
        '
        Me.lblNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo20.IsEllipse = True
        Me.lblNo20.Location = New System.Drawing.Point(661, 698)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.Size = New System.Drawing.Size(15, 15)
        Me.lblNo20.TabIndex = 2047
        Me.lblNo20.TabStop = False
        Me.lblNo20.Text = "22"
        Me.lblNo20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine124.Location = New System.Drawing.Point(2, 344)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine124.TabIndex = 2044
        Me.JalnorexLine124.TabStop = False
        '
        'txtForeignShotokuKojoGaku
        '
        Me.txtForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtForeignShotokuKojoGaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.Location = New System.Drawing.Point(682, 320)
        Me.txtForeignShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotokuKojoGaku.Name = "txtForeignShotokuKojoGaku"
        Me.txtForeignShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignShotokuKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtForeignShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.TabIndex = 22
        Me.txtForeignShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignShotokuKojoGaku.Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine44.TabIndex = 1703
        Me.JalnorexLine44.TabStop = False
        '
        'lblNo7
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = Appearance4
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(446, 262)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(18, 26)
        Me.lblNo7.TabIndex = 1701
        Me.lblNo7.Text = "⑦"
        '
        'txtShichosonTokuteiKifuKojoGaku
        '
        Me.txtShichosonTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtShichosonTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtShichosonTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
