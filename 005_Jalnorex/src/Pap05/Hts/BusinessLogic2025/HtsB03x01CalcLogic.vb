' Recomputes the income-amount and retained-earnings tax section held in the first row of table
' M_HtsB03x01. CalcControl runs a fixed chain of other schedule calculators, each taking and
' returning the same DataSet, and then calls Calc; CalcBeppyo calls Calc on whatever the DataSet
' already holds. Calc reads the first rows of M_HtsBasicInfo, M_HtsB04, M_HtsB07x01, M_HtsB01,
' M_HtsTokubetsuKojoMeisai and other tables, so those rows must exist and be current before it
' runs. When the corporation is excluded, Calc zeroes the row's amount columns instead. Each
' column guarded by a ...Kbn flag is recomputed only while that flag is False, so a True flag
' keeps whatever value is stored.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic

Namespace Pap05.Hts.BusinessLogic2025

<Framework.Library.Attribute.ClassVersionAttribute("11.4.5")> _
Public Class HtsB03x01CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' A-026_１ 申告書 所得の金額等 法人税の再計算処理
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Each calculator is constructed just before its first call. The B04Logic, B07x01Logic and
        ' B01Logic instances are reused for later passes, so those later calls come after the
        ' steps that ran in between.
        Dim InternalLogic As HtsTokubetsuKojoCalcLogic
        Dim B04Logic As HtsB04CalcLogic
        Dim B05x01Logic As HtsB05x01CalcLogic
        Dim B05x02Logic As HtsB05x02CalcLogic
        Dim B15Logic As HtsB15CalcLogic
        Dim B16x01Logic As HtsB16x01CalcLogic
        Dim B16x02Logic As HtsB16x02CalcLogic
        Dim B16x04Logic As HtsB16x04CalcLogic
        Dim B16x06Logic As HtsB16x06CalcLogic
        Dim B16x08Logic As HtsB16x08CalcLogic
        Dim B14x02Logic As HtsB14x02CalcLogic
        Dim B07x01Logic As HtsB07x01CalcLogic
        Dim B07x03Logic As HtsB07x03CalcLogic
        Dim B06Logic As HtsB06x01CalcLogic
        Dim B06x09Logic As HtsB06x09CalcLogic
        Dim B06x15Logic As HtsB06x15CalcLogic
        Dim B08Logic As HtsB08x01CalcLogic
        Dim B11Logic As HtsB11x01CalcLogic
        Dim B11x01x02Logic As HtsB11x01x02CalcLogic
        Dim B11x02Logic As HtsB11x02CalcLogic
        Dim B01Logic As HtsB01CalcLogic

        '別表4１・２計算
        InternalLogic = New HtsTokubetsuKojoCalcLogic()
        ' Each call receives the DataSet returned by the previous one, so every step sees all
        ' values written before it. Moving a step changes which values it reads.
        ds = InternalLogic.Calc(UserContext, ds)

        '別表5(2)
        B05x02Logic = New HtsB05x02CalcLogic()
        ds = B05x02Logic.Calc1(UserContext, ds)

        '別表5(1)
        B05x01Logic = New HtsB05x01CalcLogic()
        ds = B05x01Logic.Calc1(UserContext, ds)

        '別表16(1)計算
        B16x01Logic = New HtsB16x01CalcLogic()
        ds = B16x01Logic.Calc(UserContext, ds)

        '別表16(2)計算
        B16x02Logic = New HtsB16x02CalcLogic()
        ds = B16x02Logic.Calc(UserContext, ds)

        '別表16(4)
        B16x04Logic = New HtsB16x04CalcLogic()
        ds = B16x04Logic.Calc(UserContext, ds)

        '別表16(6)
        B16x06Logic = New HtsB16x06CalcLogic()
        ds = B16x06Logic.Calc(UserContext, ds)

        '別表16(8)
        B16x08Logic = New HtsB16x08CalcLogic()
        ds = B16x08Logic.Calc(UserContext, ds)

        '別表15
        B15Logic = New HtsB15CalcLogic()
        ds = B15Logic.Calc(UserContext, ds)

        ' 別表 ９・(２)
        B11Logic = New HtsB11x01CalcLogic()
        ds = B11Logic.Calc(UserContext, ds)

        ' 別表 ９・(2)次葉
        B11x01x02Logic = New HtsB11x01x02CalcLogic()
        ds = B11x01x02Logic.Calc(UserContext, ds)

        '別表９（三）
        B11x02Logic = New HtsB11x02CalcLogic()
        ds = B11x02Logic.Calc(UserContext, ds)

        '別表8(1)計算
        B08Logic = New HtsB08x01CalcLogic()
        ds = B08Logic.Calc(UserContext, ds)

        '別表4計算
        B04Logic = New HtsB04CalcLogic()

        '所得金額計算区分:0=正式、1=簡易
        If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
            ' ShotokuCalcStyleKbn 0 takes the Calc1Seishiki path. Every other value, including
            ' anything that NInt turns into a non-zero number, takes Calc1Kani.
            ds = B04Logic.Calc1Seishiki(UserContext, ds)
        Else
            ds = B04Logic.Calc1Kani(UserContext, ds)
        End If

        ' 別表14(2)
        B14x02Logic = New HtsB14x02CalcLogic()
        ds = B14x02Logic.Calc(UserContext, ds)

        'Ｂ－0６x01計算
        B06Logic = New HtsB06x01CalcLogic()
        ds = B06Logic.Calc(UserContext, ds)

        ' The second B04Logic pass runs only after B14x02 and B06x01 have processed the DataSet.
        ' It also runs before any of the B07 steps.
        ds = B04Logic.Calc2(UserContext, ds)

        'Ｂ－07計算１
        B07x01Logic = New HtsB07x01CalcLogic()
        ' B07x01 is split into Calc1 and Calc2 around B07x03.Calc, so its second pass runs after
        ' B07x03 has processed the DataSet.
        ds = B07x01Logic.Calc1(UserContext, ds)

        'Ｂ－07(3)計算
        B07x03Logic = New HtsB07x03CalcLogic()
        ds = B07x03Logic.Calc(UserContext, ds)

        'Ｂ－07計算２
        ds = B07x01Logic.Calc2(UserContext, ds)

        ' The third B04Logic pass follows both B07x01 passes and precedes the B06x09, B06x15 and
        ' B01 steps.
        ds = B04Logic.Calc3(UserContext, ds)

        '別表6(9)計算
        B06x09Logic = New HtsB06x09CalcLogic()
        ds = B06x09Logic.Calc(UserContext, ds)

        ' 別表6(15)計算
        B06x15Logic = New HtsB06x15CalcLogic()
        ds = B06x15Logic.Calc(UserContext, ds)

        B01Logic = New HtsB01CalcLogic()
        ' The ten B01Logic steps run in numeric order on one instance, after every other schedule
        ' step.
        ds = B01Logic.Calc1(UserContext, ds)
        ds = B01Logic.Calc2(UserContext, ds)
        ds = B01Logic.Calc3(UserContext, ds)
        ds = B01Logic.Calc4(UserContext, ds)
        ds = B01Logic.Calc5(UserContext, ds)
        ds = B01Logic.Calc6(UserContext, ds)
        ds = B01Logic.Calc7(UserContext, ds)
        ds = B01Logic.Calc8(UserContext, ds)
        ds = B01Logic.Calc9(UserContext, ds)
        ds = B01Logic.Calc10(UserContext, ds)

        ' Calc runs last so that it reads the M_HtsB04, M_HtsB07x01, M_HtsB08x01, M_HtsB01 and
        ' other rows only after every preceding step has run.
        ds = Me.Calc(UserContext, ds)

        Return ds

    End Function

    ''' <summary>
    ''' A-026_別表 申告書 所得の金額等 法人税の再計算処理
    ''' </summary>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Unlike CalcControl, nothing upstream is recalculated first, so Calc works from the
        ' values the source tables currently hold.
        ds = Me.Calc(UserContext, ds)

        Return ds

    End Function

    ''' <summary>
    ''' 所得の金額等
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' These locals hold intermediate amounts only. Just the values written into htsB03x01
        ' remain after the method returns.
        Dim F As Boolean
        Dim HojinzeiTotal As Decimal
        Dim Kazeiryuhokinalltotal As Decimal
        Dim KazeiRyuhoKin3000UnderGaku As Decimal
        Dim Kazeiryuhokinoku As Decimal
        Dim Kazeiryuhokinokuover As Decimal
        Dim KazeiRyuhoKinTotal As Decimal
        Dim Alladdtotal As Decimal
        Dim ChushoAlladdtotal As Decimal
        Dim OkuUnderLimit As Decimal
        Dim OkuUnderWariAmount As Decimal
        Dim OkuUnderWariAmountSyo As Decimal
        Dim KazeiRyuhoKinWariAmount As Decimal
        Dim SashihikiJuminzei As Decimal
        Dim Chihozei As Decimal
        Dim Chihohojinzei As Decimal
        Dim M_HtsTokubetsuKojoMeisaiF As DataRow

        Dim htsB03x01 As DataRow
        ' All reads and writes target the first row of M_HtsB03x01. Assigning to this DataRow
        ' changes the DataSet itself, which is why the same ds is returned. An empty table makes
        ' Rows(0) throw.
        htsB03x01 = ds.Tables("M_HtsB03x01").Rows(0)
        '計算を除外するかF=True:除外 F=False:計算
        F = False
        '法人区分=0:通常 1:連結親 2:連結子
        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) <> "0" Then
            ' Any HojinKbn other than "0" excludes the calculation. The ShinkokuKbn and
            ' HanteiResult tests below are reached only for HojinKbn "0".
            F = True
        ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" OrElse _
           NStr(ds.Tables("M_HtsB02").Rows(0)("HanteiResult")) <> "0" Then
            ' ShinkokuKbn "2", or any M_HtsB02 HanteiResult other than "0", also excludes the
            ' calculation. Exclusion sends control to the zeroing branch at the end.
            F = True
        End If
        If F = False Then

            '10
            If NBool(htsB03x01("TokiRyuhoShotokuKinKbn")) = False Then
                ' A True TokiRyuhoShotokuKinKbn leaves the stored TokiRyuhoShotokuKin in place.
                ' That value later feeds TokiRyuhoKin.
                htsB03x01("TokiRyuhoShotokuKin") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuRyuho"))
            End If
            '11
            htsB03x01("ShotokuTotal") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku"))
            '13
            htsB03x01("ShotokuItenShisanJotoRiekiGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku"))
            '14
            If NBool(htsB03x01("ShotokuForeignEkikinFusannyuGakuKbn")) = False Then
                htsB03x01("ShotokuForeignEkikinFusannyuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("EkikinFusannyuForeignShagaiKingaku"))
            End If
            '15
            htsB03x01("ShotokuJuzoEkikinFusannyuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("EkikinFusannyuJuzoShagaiKingaku"))
            '16
            htsB03x01("ShotokuKampuKin") = NDec(ds.Tables("M_HtsB04").Rows(0)("KurimodoshiKampuShagaiKingaku"))
            '17
            Select Case NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn"))
                ' KessonkinSonkinSannyuKbn chooses the sources for ShotokuKessonkinTokikojoGaku.
                ' Any value other than "0", "1" or "2" leaves the column unchanged.
                Case "0"
                    htsB03x01("ShotokuKessonkinTokikojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal"))
                Case "1"
                    ' With "1", M_HtsB07x03 SelectKbn decides what is added to the M_HtsB07x01
                    ' total: "0" adds KoseiTokiKojoGaku and "1" adds SaiseiTokiKojoGaku. Any other
                    ' SelectKbn leaves the column unchanged.
                    Select Case NStr(ds.Tables("M_HtsB07x03").Rows(0)("SelectKbn"))
                        Case "0" '構成員用
                            htsB03x01("ShotokuKessonkinTokikojoGaku") = _
                                NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + _
                                NDec(ds.Tables("M_HtsB07x03").Rows(0)("KoseiTokiKojoGaku"))
                        Case "1" '再生用
                            htsB03x01("ShotokuKessonkinTokikojoGaku") = _
                                NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + _
                                NDec(ds.Tables("M_HtsB07x03").Rows(0)("SaiseiTokiKojoGaku"))
                    End Select
                Case "2"
                    ' With "2", the M_HtsB07x04 TokiKojoGaku is added to the M_HtsB07x01 total
                    ' instead.
                    htsB03x01("ShotokuKessonkinTokikojoGaku") = _
                        NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + _
                        NDec(ds.Tables("M_HtsB07x04").Rows(0)("TokiKojoGaku"))
            End Select

            '18
            htsB03x01("ShotokuChukanSaigaiKessonEkikinSannyuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku"))
            '19
            htsB03x01("ShotokuTankoKojoGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShinKoshoTankoSpecialKojoShagaiKingaku"))
            '20
            If NBool(htsB03x01("ShotokuShipSonkinSannyuGakuKbn")) = False Then
                ' One signed TaigaisenpakuSonkinEkikinShagaiKingaku is split across two columns. A
                ' negative amount such as -500,000 becomes 500,000 here, and the block below
                ' stores 0 for it in ShotokuShipEkikinSannyuGaku. A zero or positive amount sets
                ' this column to 0.
                If NDec(ds.Tables("M_HtsB04").Rows(0)("TaigaisenpakuSonkinEkikinShagaiKingaku")) >= 0 Then
                    htsB03x01("ShotokuShipSonkinSannyuGaku") = 0D
                Else
                    htsB03x01("ShotokuShipSonkinSannyuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("TaigaisenpakuSonkinEkikinShagaiKingaku")) * (-1)
                End If
            End If
            '21
            If NBool(htsB03x01("ShotokuShipEkikinSannyuGakuKbn")) = False Then
                ' This is the mirror of the test above: a zero or positive amount, for example
                ' 300,000, is copied as is, and a negative one gives 0. Each of the two columns
                ' keeps its own Kbn guard.
                If NDec(ds.Tables("M_HtsB04").Rows(0)("TaigaisenpakuSonkinEkikinShagaiKingaku")) >= 0 Then
                    htsB03x01("ShotokuShipEkikinSannyuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("TaigaisenpakuSonkinEkikinShagaiKingaku"))
                Else
                    htsB03x01("ShotokuShipEkikinSannyuGaku") = 0D
                End If
            End If
            '23
            If NBool(htsB03x01("ShotokuBeefKojoGakuKbn")) = False Then
                htsB03x01("ShotokuBeefKojoGaku") = NDec(ds.Tables("M_HtsB10x08").Rows(0)("NogyoTokuKojoGaku"))
            End If
            '26
            htsB03x01("TsumitateKishu") = NDec(ds.Tables("M_HtsB05x01").Rows(0)("RiekiTsumitateKishuTsumitateTotal")) - _
                NDec(htsB03x01("TokiRyuhoZenkiHaito"))
            '27
            htsB03x01("ShotokuHaitoEkikinFusannyuGaku") = NDec(ds.Tables("M_HtsB08x01").Rows(0)("EkikinFusannyuGaku"))
            '30
            htsB03x01("TsumitateShihonkin") = NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))
            '34
            If NBool(htsB03x01("TokiHojinZeiKbn")) = False Then
                ' Chihozei nets the M_HtsB01 national amounts (HojinZei less its special credit,
                ' plus the land and other additions, less KasoKeiriKojoZei and ShotokuZeiTotal).
                ' Chihohojinzei nets the three Chiho columns.
                Chihozei = NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZei")) - _
                           NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiSpecialKojo")) + _
                           NDec(ds.Tables("M_HtsB01").Rows(0)("KazeiTochiRiekiZei")) + _
                           NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotalSoto")) - _
                           NDec(ds.Tables("M_HtsB01").Rows(0)("KasoKeiriKojoZei")) - _
                           NDec(ds.Tables("M_HtsB01").Rows(0)("ShotokuZeiTotal"))

                Chihohojinzei = NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoChihoHojinZei")) - _
                                NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKasoKeiriKojoZei")) - _
                                NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoGaikokuZeiGaku"))

                ' Each part is floored at zero separately before the two are summed, so a negative
                ' part cannot reduce the other. For example, -100,000 and 300,000 give 300,000,
                ' not 200,000.
                If Chihozei < 0 Then
                    Chihozei = 0
                End If

                If Chihohojinzei < 0 Then
                    Chihohojinzei = 0
                End If

                ' This runs only while TokiHojinZeiKbn is False. Otherwise the stored TokiHojinZei
                ' stays, and it still feeds HojinzeiTotal below.
                htsB03x01("TokiHojinZei") = Chihozei + Chihohojinzei
            End If
            '36
            M_HtsTokubetsuKojoMeisaiF = ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)

            '試験研究費等の額に係る法人税額から控除される金額
            Alladdtotal = NDec(M_HtsTokubetsuKojoMeisaiF("ChushoShikenkenkyuhiSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoKikaishutokuSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoKikaishutokuSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("OkinawaKikaishutokuSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("OkinawaKikaishutokuSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoTokuteiKeieiKojoSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("KyuyoSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("FukkoSangyoKikaiShutokuSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("FukkoSangyoKoyoSpecialKojogakuToki"))

            ' ChushoAlladdtotal adds 22 credit columns. Those include all 11 in Alladdtotal plus
            ' research, regional, wage and equipment items that only the SME base subtracts.
            ChushoAlladdtotal = NDec(M_HtsTokubetsuKojoMeisaiF("ShikenKenkyuKobetsuHojinzeiSpecialKojogaku")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoShikenkenkyuhiSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("SpecialShikenkenkyuhiSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoKikaishutokuSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoKikaishutokuSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("OkinawaKikaishutokuSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("OkinawaKikaishutokuSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChiikiKeizaiKikaishutokuSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChiikiKatsuryokuKoyozokaSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("ChushoTokuteiKeieiKojoSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("KyuyoSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("KyuyoSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("NinteiKodoJohoSetsubiSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("JigyoTekioSetsubiSpecialKojogakuJyohoToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("JigyoTekioSetsubiSpecialKojogakuKurinobeToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("JigyoTekioSetsubiSpecialKojogakuKoritsukaToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("FukkoSangyoKikaiShutokuSpecialKojogakuToki")) _
                        + NDec(M_HtsTokubetsuKojoMeisaiF("FukkoSangyoKoyoSpecialKojogakuToki"))

            ' Only the local reference is cleared. The row stays in its table.
            M_HtsTokubetsuKojoMeisaiF = Nothing

            '37
            If NBool(htsB03x01("TokiBasicHojinZeiKbn")) = False Then

                ' ChushoKigyoKbn decides which base gets the computed amount. A non-SME gets the
                ' M_HtsB01 tax less Alladdtotal here, and 0 in ChushoKigyoTokiBasicHojinZei below.
                ' An SME gets 0 here and the ChushoAlladdtotal-based amount below. Each column is
                ' written only while its own Kbn flag is False.
                If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) = False Then

                    '中小企業者以外
                    htsB03x01("TokiBasicHojinZei") = NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZei")) + _
                                                     NDec(ds.Tables("M_HtsB01").Rows(0)("KazeiTochiRiekiZei")) + _
                                                     NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotalSoto")) - _
                                                     NDec(ds.Tables("M_HtsB01").Rows(0)("KasoKeiriKojoZei")) - _
                                                     NDec(ds.Tables("M_HtsB01").Rows(0)("ForeignZei")) - _
                                                     Alladdtotal

                Else
                    '中小企業者
                    htsB03x01("TokiBasicHojinZei") = 0D
                End If

                ' The zero floor applies after either branch, so credits larger than the tax give
                ' 0 rather than a negative base.
                If NDec(htsB03x01("TokiBasicHojinZei")) < 0 Then
                    htsB03x01("TokiBasicHojinZei") = 0D
                End If
            End If
            '38
            If NBool(htsB03x01("ChushoKigyoTokiBasicHojinZeiKbn")) = False Then
                If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) = False Then
                    htsB03x01("ChushoKigyoTokiBasicHojinZei") = 0D
                Else
                    htsB03x01("ChushoKigyoTokiBasicHojinZei") = NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZei")) + _
                                                                NDec(ds.Tables("M_HtsB01").Rows(0)("KazeiTochiRiekiZei")) + _
                                                                NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotalSoto")) - _
                                                                NDec(ds.Tables("M_HtsB01").Rows(0)("KasoKeiriKojoZei")) - _
                                                                NDec(ds.Tables("M_HtsB01").Rows(0)("ForeignZei")) - _
                                                                ChushoAlladdtotal
                End If
                ' Same zero floor for the SME base. For example, a tax of 800,000 less credits of
                ' 900,000 stores 0.
                If NDec(htsB03x01("ChushoKigyoTokiBasicHojinZei")) < 0 Then
                    htsB03x01("ChushoKigyoTokiBasicHojinZei") = 0D
                End If
            End If
            '44
            If NDec(htsB03x01("TokiBasicHojinZei")) <> 0 AndAlso NDec(htsB03x01("ChushoKigyoTokiBasicHojinZei")) = 0 Then
                ' TokiJuminZei applies the percentage in TokiJuminZeiRate to whichever base is
                ' non-zero and truncates to a whole amount. For example, 1,234,567 × 10.4 / 100 =
                ' 128,394.968 gives 128,394. If both bases are zero, or both are non-zero
                ' (possible when a Kbn flag keeps a stored value), the result is 0. RoundDown here
                ' belongs to the imported framework Math; System.Math has no such method.
                htsB03x01("TokiJuminZei") = Math.RoundDown((NDec(htsB03x01("TokiBasicHojinZei")) * NDec(htsB03x01("TokiJuminZeiRate"))) / 100, 0)
            ElseIf NDec(htsB03x01("TokiBasicHojinZei")) = 0 AndAlso NDec(htsB03x01("ChushoKigyoTokiBasicHojinZei")) <> 0 Then
                htsB03x01("TokiJuminZei") = Math.RoundDown((NDec(htsB03x01("ChushoKigyoTokiBasicHojinZei")) * NDec(htsB03x01("TokiJuminZeiRate"))) / 100, 0)
            Else
                htsB03x01("TokiJuminZei") = 0D
            End If

            ' The cap is 20% of TokiJuminZei plus the rate applied to KasoKeiriKojoZei +
            ' ForeignZei, with each stage truncated. For example, 128,394 + truncate(50,000 × 10.4
            ' / 100) = 133,594, and 133,594 × 0.2 = 26,718.8 gives 26,718.
            htsB03x01("ChoseiChihoZeiKojoGaku") = Math.RoundDown((NDec(htsB03x01("TokiJuminZei")) + _
                                                    Math.RoundDown(((NDec(ds.Tables("M_HtsB01").Rows(0)("KasoKeiriKojoZei")) + _
                                                                     NDec(ds.Tables("M_HtsB01").Rows(0)("ForeignZei"))) * _
                                                                    NDec(htsB03x01("TokiJuminZeiRate"))) / 100, 0)) * 0.2D, 0)

            ' This takes the smaller of the stored TokuteiKifukinKojoGaku and the cap above. This
            ' method only reads TokuteiKifukinKojoGaku, or zeroes it when the corporation is
            ' excluded.
            htsB03x01("JuminzeiKojoGaku") = System.Math.Min(NDec(htsB03x01("TokuteiKifukinKojoGaku")), NDec(htsB03x01("ChoseiChihoZeiKojoGaku")))

            '56
            SashihikiJuminzei = NDec(htsB03x01("TokiJuminZei")) - NDec(htsB03x01("JuminzeiKojoGaku"))
            ' The deduction cannot push the resident-tax amount below zero.
            If SashihikiJuminzei < 0 Then
                SashihikiJuminzei = 0
            End If
            htsB03x01("SashihikiTokiJuminzei") = SashihikiJuminzei

            '62
            HojinzeiTotal = NDec(htsB03x01("TokiHojinZei")) + NDec(htsB03x01("SashihikiTokiJuminzei")) - NDec(htsB03x01("ForeignShotokuZeiGaku"))
            ' The floor keeps HojinzeiTotal non-negative. For example, 500,000 + 50,000 - 600,000
            ' would be -50,000 and is stored as 0. HojinzeiTotal is then subtracted when
            ' TokiRyuhoKin is built.
            If HojinzeiTotal < 0 Then
                HojinzeiTotal = 0
            End If

            htsB03x01("HojinzeiTotal") = HojinzeiTotal
            '63
            htsB03x01("TokiRyuhoKin") = NDec(htsB03x01("TokiRyuhoShotokuKin")) - _
                                        NDec(htsB03x01("TokiRyuhoShotokuKinUchi")) + _
                                        NDec(htsB03x01("TokiRyuhoZenkiHaito")) - _
                                        NDec(htsB03x01("TokiRyuhoTokiHaito")) - _
                                        NDec(htsB03x01("HojinZeiTotal")) - _
                                        NDec(htsB03x01("OtherHojinChoboGenzangaku"))
            '74
            htsB03x01("TsumitateShihonkinPercentGaku") = Math.RoundDown((NDec(htsB03x01("TsumitateShihonkin")) * NDec(htsB03x01("TsumitateShihonkinRate"))) / 100, 0)
            '75
            htsB03x01("TsumitateKimatsu") = NDec(htsB03x01("TsumitateKishu")) + _
                                                NDec(htsB03x01("TsumitateKichuZoka")) - _
                                                NDec(htsB03x01("TsumitateKichuGensho"))
            ' TsumitateKijunGaku is the unmet part of the capital-percentage amount. For example,
            ' capital of 10,000,000 at rate 25 gives 2,500,000, and a period-end balance of
            ' 1,800,000 leaves 700,000. A balance at or above 2,500,000 gives 0.
            Kazeiryuhokinalltotal = NDec(htsB03x01("TsumitateShihonkinPercentGaku")) - NDec(htsB03x01("TsumitateKimatsu"))

            If Kazeiryuhokinalltotal > 0 Then
                htsB03x01("TsumitateKijunGaku") = Kazeiryuhokinalltotal
            Else
                htsB03x01("TsumitateKijunGaku") = 0
            End If

            ' ＤＴ－Ｔ４７小計
            htsB03x01("ShotokuSubTotal") = NDec(htsB03x01("ShotokuTotal")) _
                - NDec(htsB03x01("ShotokuItenShisanJotoRiekiGaku")) _
                + NDec(htsB03x01("ShotokuHaitoEkikinFusannyuGaku")) _
                + NDec(htsB03x01("ShotokuForeignEkikinFusannyuGaku")) _
                + NDec(htsB03x01("ShotokuJuzoEkikinFusannyuGaku")) _
                + NDec(htsB03x01("ShotokuKampuKin")) _
                + NDec(htsB03x01("ShotokuKessonkinTokikojoGaku")) _
                - NDec(htsB03x01("ShotokuChukanSaigaiKessonEkikinSannyuGaku")) _
                - NDec(htsB03x01("OtherHojinChoboGenzangaku")) _
                + NDec(htsB03x01("ShotokuTankoKojoGaku")) _
                + NDec(htsB03x01("ShotokuShipSonkinSannyuGaku")) _
                - NDec(htsB03x01("ShotokuShipEkikinSannyuGaku")) _
                + NDec(htsB03x01("ShotokuPatentJotoSpecialKojo")) _
                + NDec(htsB03x01("ShotokuTokubetsuKojoGaku")) _
                - NDec(htsB03x01("ShotokuChoseiEkikinSannyugaku")) _
                + NDec(htsB03x01("ShotokuShuyoKojoGaku")) _
                + NDec(htsB03x01("ShotokSpecialKanjokuriireSonkinSannyugaku")) _
                - NDec(htsB03x01("ShotokSpecialKanjoTorikuzushiEkikinSannyugaku")) _
                + NDec(htsB03x01("ShotokuBeefKojoGaku")) _
                + NDec(htsB03x01("ShotokuRyuhoSonkinSannyuGaku")) _
                - NDec(htsB03x01("ShotokuRyuhoEkikinSannyuGaku"))
            '91
            htsB03x01("ShotokuKijunGaku") = Math.RoundDown(NDec(htsB03x01("ShotokuSubTotal")) * 0.4D, 0)
            ' ShotokuKijunGaku above is 40% of ShotokuSubTotal, truncated, so 10,000,000 gives
            ' 4,000,000. TeigakuKijunGaku prorates 20,000,000 by the JigyoNendoTsukiRoundUp value
            ' over 12, with no rounding to thousands: 12 gives 20,000,000 and 6 gives 10,000,000.
            htsB03x01("TeigakuKijunGaku") = Math.Divide(20000000 * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 12, 10)

            ' The nested tests store the largest of TsumitateKijunGaku, TeigakuKijunGaku and
            ' ShotokuKijunGaku in RyuhoKojoGaku. For example, 700,000, 20,000,000 and 4,000,000
            ' reach 条件３ and give 20,000,000. Ties yield the same value whichever branch runs.
            If NDec(htsB03x01("TsumitateKijunGaku")) > NDec(htsB03x01("TeigakuKijunGaku")) Then

                If NDec(htsB03x01("TsumitateKijunGaku")) > NDec(htsB03x01("ShotokuKijunGaku")) Then

                    '条件１
                    htsB03x01("RyuhoKojoGaku") = NDec(htsB03x01("TsumitateKijunGaku"))
                Else

                    '条件２
                    htsB03x01("RyuhoKojoGaku") = NDec(htsB03x01("ShotokuKijunGaku"))

                End If
            ElseIf NDec(htsB03x01("TeigakuKijunGaku")) > NDec(htsB03x01("ShotokuKijunGaku")) Then

                '条件３
                htsB03x01("RyuhoKojoGaku") = NDec(htsB03x01("TeigakuKijunGaku"))

            Else

                ' This branch is reached when ShotokuKijunGaku is at least as large as both other
                ' amounts.
                htsB03x01("RyuhoKojoGaku") = NDec(htsB03x01("ShotokuKijunGaku"))

            End If

            '課税留保金額
            htsB03x01("KazeiRyuhoKin") = Math.RoundDown(NDec(htsB03x01("TokiRyuhoKin")) - NDec(htsB03x01("RyuhoKojoGaku")), -3)

            ' KazeiRyuhoKin is TokiRyuhoKin less RyuhoKojoGaku, cut down to a multiple of 1,000,
            ' so 37,654,321 becomes 37,654,000. TokiRyuhoKin itself is not floored, so a negative
            ' difference only becomes 0 here.
            If NDec(htsB03x01("KazeiRyuhoKin")) < 0 Then
                htsB03x01("KazeiRyuhoKin") = 0D '負の数は0
            End If

            '留保金額３０００万以下の計算
            If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 12 Then
                ' A 12 value gives a first-band limit of exactly 30,000,000. Otherwise the limit
                ' is prorated over 12 and cut down to a multiple of 1,000; 7 gives 17,500,000.
                KazeiRyuhoKin3000UnderGaku = 30000000
            Else
                KazeiRyuhoKin3000UnderGaku = Math.RoundDown(Math.Divide(30000000 * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 12, 10), -3)
            End If

            '課税留保金額３０００万以下の額
            If NDec(htsB03x01("KazeiRyuhoKin")) >= KazeiRyuhoKin3000UnderGaku Then
                ' The first band takes KazeiRyuhoKin up to that limit, and all of it when smaller.
                htsB03x01("KazeiRyuhoKin3000UnderGaku") = KazeiRyuhoKin3000UnderGaku
            Else
                htsB03x01("KazeiRyuhoKin3000UnderGaku") = NDec(htsB03x01("KazeiRyuhoKin"))
            End If

            '課税留保金額３０００万越１億円以下の計算
            Kazeiryuhokinoku = NDec(htsB03x01("KazeiRyuhoKin")) - NDec(htsB03x01("KazeiRyuhoKin3000UnderGaku"))
            '課税留保金額１億円以下の条件
            If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 12 Then
                ' OkuUnderLimit is the room left under the prorated 100,000,000 after the first
                ' band. For non-12 values it keeps any part below 1,000; 7 gives 58,333,333 -
                ' 17,500,000 = 40,833,333.
                OkuUnderLimit = 100000000 - NDec(htsB03x01("KazeiRyuhoKin3000UnderGaku"))
            Else
                OkuUnderLimit = Math.RoundDown(Math.Divide(100000000 * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 12, 10) - NDec(htsB03x01("KazeiRyuhoKin3000UnderGaku")), 0)
            End If

            ' KazeiRyuhoKinWariAmount is the part below 1,000 that was cut from KazeiRyuhoKin, for
            ' example 321 for 37,654,321. It is recomputed from the unrounded difference. It is
            ' then compared with the sub-1,000 part of each second-band candidate.
            KazeiRyuhoKinWariAmount = (NDec(htsB03x01("TokiRyuhoKin")) - NDec(htsB03x01("RyuhoKojoGaku"))) - _
                                      Math.RoundDown(NDec(htsB03x01("TokiRyuhoKin")) - NDec(htsB03x01("RyuhoKojoGaku")), -3)
            ' These are the sub-1,000 parts of the two second-band candidates: the amount
            ' remaining after the first band, and OkuUnderLimit.
            OkuUnderWariAmount = Kazeiryuhokinoku - Math.RoundDown(Kazeiryuhokinoku, -3)

            OkuUnderWariAmountSyo = OkuUnderLimit - Math.RoundDown(OkuUnderLimit, -3)

            ' If the remaining amount fits under OkuUnderLimit, the second band is that remainder;
            ' otherwise it is the limit. Either is rounded up to a multiple of 1,000 when
            ' KazeiRyuhoKinWariAmount is smaller than the candidate's own sub-1,000 part, and down
            ' otherwise. For example, with 7 and a difference of 80,000,100, KazeiRyuhoKin is
            ' 80,000,000. The remainder of 62,500,000 exceeds 40,833,333, and because 100 < 333
            ' the band is 40,834,000.
            If OkuUnderLimit >= Kazeiryuhokinoku Then
                If KazeiRyuhoKinWariAmount < OkuUnderWariAmount Then
                    htsB03x01("KazeiRyuhoKinOkuUnderGaku") = Math.RoundUp(Kazeiryuhokinoku, -3)
                Else
                    htsB03x01("KazeiRyuhoKinOkuUnderGaku") = Math.RoundDown(Kazeiryuhokinoku, -3)
                End If
            Else
                If KazeiRyuhoKinWariAmount < OkuUnderWariAmountSyo Then
                    htsB03x01("KazeiRyuhoKinOkuUnderGaku") = Math.RoundUp(OkuUnderLimit, -3)
                Else
                    htsB03x01("KazeiRyuhoKinOkuUnderGaku") = Math.RoundDown(OkuUnderLimit, -3)
                End If
            End If

            '課税留保金額１億越の計算
            Kazeiryuhokinokuover = NDec(htsB03x01("KazeiRyuhoKin")) - NDec(htsB03x01("KazeiRyuhoKin3000UnderGaku")) _
                - NDec(htsB03x01("KazeiRyuhoKinOkuUnderGaku"))

            ' The third band is whatever the first two do not cover, floored at zero. Continuing
            ' the example, 80,000,000 - 17,500,000 - 40,834,000 = 21,666,000.
            If Kazeiryuhokinokuover > 0 Then
                htsB03x01("KazeiRyuhoKinOkuOverGaku") = Kazeiryuhokinokuover
            Else
                htsB03x01("KazeiRyuhoKinOkuOverGaku") = 0
            End If

            ' DT-T144小計
            KazeiRyuhoKinTotal = NDec(htsB03x01("KazeiRyuhoKin3000UnderGaku")) _
                                       + NDec(htsB03x01("KazeiRyuhoKinOkuUnderGaku")) _
                                       + NDec(htsB03x01("KazeiRyuhoKinOkuOverGaku"))

            ' The band total is floored at zero. Each band tax below is that band × its stored
            ' rate / 100 with no rounding, and KazeiRyuhoZeiTotal sums the three.
            If KazeiRyuhoKinTotal > 0 Then
                htsB03x01("KazeiRyuhoKinTotal") = KazeiRyuhoKinTotal
            Else
                htsB03x01("KazeiRyuhoKinTotal") = 0
            End If

            '留保金額3000万以下の計算
            htsB03x01("KazeiRyuhoZei3000UnderPercentGaku") = NDec(htsB03x01("KazeiRyuhoKin3000UnderGaku")) _
                                                                * NDec(htsB03x01("KazeiRyuhoZei3000UnderRate")) / 100
            '留保金額1億以下の計算
            htsB03x01("KazeiRyuhoZeiOkuUnderPercentGaku") = NDec(htsB03x01("KazeiRyuhoKinOkuUnderGaku")) _
                                                            * NDec(htsB03x01("KazeiRyuhoZeiOkuUnderRate")) / 100

            '留保金額1億越の計算
            htsB03x01("KazeiRyuhoZeiOkuOverPercentGaku") = NDec(htsB03x01("KazeiRyuhoKinOkuOverGaku")) _
                                                            * NDec(htsB03x01("KazeiRyuhoZeiOkuOverRate")) / 100

            '課税留保金額の税額合計
            htsB03x01("KazeiRyuhoZeiTotal") = NDec(htsB03x01("KazeiRyuhoZei3000UnderPercentGaku")) _
                                                + NDec(htsB03x01("KazeiRyuhoZeiOkuUnderPercentGaku")) _
                                                + NDec(htsB03x01("KazeiRyuhoZeiOkuOverPercentGaku"))

        Else
            ' Excluded corporations get the amount columns below set to 0, including values the
            ' main branch only reads, such as TokiRyuhoZenkiHaito, TsumitateKichuZoka and
            ' TokuteiKifukinKojoGaku. Rate columns and ...Kbn flags keep their values.
            htsB03x01("TokiRyuhoShotokuKin") = 0D
            htsB03x01("TokiRyuhoShotokuKinUchi") = 0D
            htsB03x01("TokiRyuhoZenkiHaito") = 0D
            htsB03x01("TokiRyuhoTokiHaito") = 0D
            htsB03x01("TokiHojinZeiSoto") = 0D
            htsB03x01("TokiHojinZei") = 0D
            htsB03x01("TokiBasicHojinZeiSoto") = 0D
            htsB03x01("TokiBasicHojinZei") = 0D
            htsB03x01("ChushoKigyoTokiBasicHojinZeiSoto") = 0D
            htsB03x01("ChushoKigyoTokiBasicHojinZei") = 0D
            htsB03x01("TokiJuminZei") = 0D
            htsB03x01("TokuteiKifukinKojoGaku") = 0D
            htsB03x01("ChoseiChihoZeiKojoGaku") = 0D
            htsB03x01("JuminzeiKojoGaku") = 0D
            htsB03x01("SashihikiTokiJuminzei") = 0D
            htsB03x01("ForeignShotokuZeiGaku") = 0D
            htsB03x01("HojinzeiTotal") = 0D
            htsB03x01("RenketsuHonjinHaitoTokiShiharaigaku") = 0D
            htsB03x01("RenketsuHonjinHaitoTokiUketorigaku") = 0D
            htsB03x01("OtherHojinChoboGenzangaku") = 0D
            htsB03x01("TokiRyuhoKin") = 0D
            htsB03x01("TsumitateShihonkin") = 0D
            htsB03x01("TsumitateShihonkinPercentGaku") = 0D
            htsB03x01("TsumitateKishu") = 0D
            htsB03x01("TsumitateKichuZoka") = 0D
            htsB03x01("TsumitateKichuGensho") = 0D
            htsB03x01("TsumitateKimatsu") = 0D
            htsB03x01("TsumitateKijunGaku") = 0D
            htsB03x01("TeigakuKijunGaku") = 0D
            htsB03x01("ShotokuTotal") = 0D
            htsB03x01("ShotokuItenShisanJotoRiekiGaku") = 0D
            htsB03x01("ShotokuHaitoEkikinFusannyuGaku") = 0D
            htsB03x01("ShotokuForeignEkikinFusannyuGaku") = 0D
            htsB03x01("ShotokuJuzoEkikinFusannyuGaku") = 0D
            htsB03x01("ShotokuKampuKin") = 0D
            htsB03x01("ShotokuKessonkinTokikojoGaku") = 0D
            htsB03x01("ShotokuChukanSaigaiKessonEkikinSannyuGaku") = 0D
            htsB03x01("ShotokuTankoKojoGaku") = 0D
            htsB03x01("ShotokuShipSonkinSannyuGaku") = 0D
            htsB03x01("ShotokuShipEkikinSannyuGaku") = 0D
            htsB03x01("ShotokuPatentJotoSpecialKojo") = 0D
            htsB03x01("ShotokuTokubetsuKojoGaku") = 0D
            htsB03x01("ShotokuChoseiEkikinSannyugaku") = 0D
            htsB03x01("ShotokuShuyoKojoGaku") = 0D
            htsB03x01("ShotokSpecialKanjokuriireSonkinSannyugaku") = 0D
            htsB03x01("ShotokSpecialKanjoTorikuzushiEkikinSannyugaku") = 0D
            htsB03x01("ShotokuBeefKojoGaku") = 0D
            htsB03x01("ShotokuRyuhoSonkinSannyuGaku") = 0D
            htsB03x01("ShotokuRyuhoEkikinSannyuGaku") = 0D
            htsB03x01("ShotokuSubTotal") = 0D
            htsB03x01("ShotokuKijunGaku") = 0D
            htsB03x01("RyuhoKojoGaku") = 0D
            htsB03x01("KazeiRyuhoKin") = 0D '課税留保金額
            htsB03x01("KazeiRyuhoKin3000UnderGaku") = 0D
            htsB03x01("KazeiRyuhoKinOkuUnderGaku") = 0D
            htsB03x01("KazeiRyuhoKinOkuOverGaku") = 0D
            htsB03x01("KazeiRyuhoKinTotal") = 0D
            htsB03x01("KazeiRyuhoZei3000UnderPercentGaku") = 0D
            htsB03x01("KazeiRyuhoZeiOkuUnderPercentGaku") = 0D
            htsB03x01("KazeiRyuhoZeiOkuOverPercentGaku") = 0D
            htsB03x01("KazeiRyuhoZeiTotal") = 0D

        End If

        ' The row was changed in place, and ds is returned so that callers can chain it the way
        ' CalcControl does.
        Return ds

    End Function

End Class
End Namespace
