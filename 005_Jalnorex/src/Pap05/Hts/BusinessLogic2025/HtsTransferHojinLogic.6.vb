' Prepares a set of typed data tables for the next period by editing the rows of an
' HtsTransferHojinLogicResultData in place. Each Clear method handles one table. It nulls values
' that later logic recalculates, resets their Kbn flags to False, and carries closing values into
' the opening columns, for example adding the current amortization to the prior total before the
' current one is nulled. The Yotei tables are refilled from the matching C06 or C06Sono2 rows and
' ChihoBasicInfo rows, found by JimushoID, NaibuID and prefecture code, so those tables must
' already hold the prior-period results. Class state supplies the periods (Komon, NewKomon), the
' month count JigyoNendoTsukiRoundUp, the KbnTransferShijiHojin switch and mBeforeTransData.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.TsukisuUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsB16x04Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsB16x04MeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsB16x06IchijiMeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsB16x06KintoMeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsB16x07MeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData
Imports Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenSono2Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06Sono2Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsChihoBasicInfoData
Imports Jalnorex.Pap05.Framework.BusinessLogic

Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsTransferHojinLogic

        ''' <summary>
        ''' HtsB16x04meisaiをクリア
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB16x04Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count = 0 Then Exit Sub

            For Each meisairow As M_HtsB16x04MeisaiRow In transdata.HtsB16x04MeisaiData.M_HtsB16x04Meisai
                'データエントリ項目をクリア
                meisairow.NChokaZenkiKurikoshiGaku = meisairow.NChokaYokukiKurikoshiGaku
                'ロジックにより計算する項目をクリア
                meisairow.SetChoboKimatsuChoboNull()
                ' These Chobo columns are nulled so that the computation can fill them again for
                ' the new period.
                meisairow.SetChoboKimatsuTsumitateNull()
                meisairow.SetChoboTsumitateTorikuzushiNull()
                meisairow.SetChoboSashihikiChoboSotoNull()
                meisairow.SetChoboSashihikiChoboNull()
                meisairow.SetTokiNormalShokyakuLimitNull()
                ' The limit's flag is reset together with its value, so a limit left over from the
                ' old period is not treated as set.
                meisairow.TokiNormalShokyakuLimitKbn = False
                meisairow.SetTokiShokyakuGakuNull()
                meisairow.SetSashihikiShokyakuGakuFusokuNull()
                meisairow.SetSashihikiShokyakuGakuChokaNull()
                meisairow.SetChokaZenkiKurikoshiGakuSotoNull()
                meisairow.SetChokaTokiNinyoFusokuGakuNull()
                meisairow.SetChokaTokiNinyoTsumitateGakuNull()
                meisairow.SetChokaYokukiKurikoshiGakuNull()
            Next
        End Sub

        ''' <summary>
        ''' HtsB16x04をクリア
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB16x04(ByVal transdata As HtsTransferHojinLogicResultData)
            ' The guard avoids an index error on an empty table, since only row 0 is touched
            ' below.
            If transdata.HtsB16x04Data.M_HtsB16x04.Count = 0 Then Exit Sub
            ' Only the first row is handled, so this table is treated as holding a single summary
            ' row.
            Dim mainrow As M_HtsB16x04Row = transdata.HtsB16x04Data.M_HtsB16x04(0)
            'ロジックにより計算する項目をクリア
            'クリアすべき項目が異なる請求書種別の年度も含めどこなのか不明のため※実計算してクリアすべき項目は以下
            mainrow.SetKyuKokugaiLeaseAsshukuTsumitateGakuNull()
            ' These mirror the computed columns cleared in ClearHtsB16x04Meisai. Unlike the detail
            ' rows, there is no carry-forward copy and no flag reset here.
            mainrow.SetChoboKimatsuChoboNull()
            mainrow.SetChoboKimatsuTsumitateNull()
            mainrow.SetChoboTsumitateTorikuzushiNull()
            mainrow.SetChoboSashihikiChoboSotoNull()
            mainrow.SetTokiNormalShokyakuLimitNull()
            mainrow.SetTokiShokyakuGakuNull()
            mainrow.SetChokaZenkiKurikoshiGakuSotoNull()
            mainrow.SetChokaTokiNinyoFusokuGakuNull()
            mainrow.SetChokaTokiNinyoTsumitateGakuNull()
        End Sub

        ''' <summary>
        ''' HtsB16x06IchijiMeisaiをクリア
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB16x06IchijiMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
            ' An empty table simply skips the loop, so no Count guard is needed.
            For Each meisairow As M_HtsB16x06IchijiMeisaiRow In transdata.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai
                'ロジックにより計算する項目をクリア
                meisairow.ZenkiShokyakuGaku = meisairow.ZenkiShokyakuGaku + meisairow.TokiShokyakuGaku
                meisairow.SetTokiShokyakuGakuNull()
                ' The closing book value is recomputed from the updated prior total. For example,
                ' ShishutsuGaku 1,000,000, ZenkiShokyakuGakuSoto 200,000, and Zenki 300,000 plus
                ' Toki 100,000 gives 1,000,000 − 200,000 − 400,000 = 400,000.
                Dim KimatsuChoboGaku As Decimal = meisairow.ShishutsuGaku - meisairow.ZenkiShokyakuGakuSoto - meisairow.ZenkiShokyakuGaku
                ' Floors the result at zero. For example, 1,000,000 − 200,000 − 900,000 =
                ' −100,000, which is stored as 0.
                If KimatsuChoboGaku < 0 Then KimatsuChoboGaku = 0
                meisairow.KimatsuChoboGaku = KimatsuChoboGaku
                ' The flag is reset because the current amortization amount was just nulled.
                meisairow.TokiShokyakuGakuKbn = False
            Next
        End Sub

        ''' <summary>
        ''' HtsB16x06KintoMeisaiをクリア
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB16x06KintoMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
            For Each meisairow As M_HtsB16x06KintoMeisaiRow In transdata.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai
                'ロジックにより計算する項目をクリア
                meisairow.SetTokiShokyakuLimitNull()
                meisairow.TokiShokyakuLimitKbn = False
                meisairow.SetTekiyoJoKoShokyakuRitsuNull()
                meisairow.SetSpecialShokyakuLimitGakuNull()
                meisairow.SetSpecialShokyakuLimitGakuSotoNull()
                meisairow.SetTokiShokyakuLimitGakuTotalNull()
                meisairow.SetYokukiKurikoshiFusokuGakuNull()
                meisairow.SetTokiKirisuteFusokuGakuNull()
                meisairow.SetYokukiKurikoshiFusokuGakuZenkiNull()
                meisairow.SetYokukiKurikoshiFusokuGakuTokiNull()
                meisairow.SetGappeiShokyakuFusokuGakuNull()
                ' The shortfall to carry forward becomes the new opening shortfall. The copy
                ' precedes the Set...Null call on the next line, so the value read is the one the
                ' row held on entry.
                meisairow.NZenkiKurikoshiFusokuGaku = meisairow.NSashihikiYokukiKurikoshiGaku
                meisairow.SetSashihikiYokukiKurikoshiGakuNull()
                'データエントリ項目をクリア
                meisairow.SetKubunNumberNull()
                meisairow.SetKubunNumberSubNull()
                meisairow.SetTekiyoJoNull()
                meisairow.SetTekiyoJo2Null()
                meisairow.SetTekiyoKoNull()
                ' The current amortization is added to the prior total before TokiShokyakuGaku is
                ' nulled on the next line. For example, 500,000 plus 120,000 gives a new
                ' ZenkiShokyakuGaku of 620,000.
                meisairow.ZenkiShokyakuGaku = meisairow.ZenkiShokyakuGaku + meisairow.TokiShokyakuGaku
                meisairow.SetTokiShokyakuGakuNull()
                meisairow.SetShokyakuFusokuGakuNull()
                meisairow.SetShokyakuChokaGakuNull()
                ' The next-period carry-forward moves to the opening column. The copy comes before
                ' the Yokuki column is nulled below, so it reads the value from entry.
                meisairow.NZenkiKurikoshiGaku = meisairow.NYokukiKurikoshiGaku
                meisairow.SetZenkiKurikoshiGakuSotoNull()
                meisairow.SetTokiKurikoshiGakuNull()
                meisairow.SetYokukiKurikoshiGakuNull()
                ' Months already amortized grow by this period's months. For example, 24 plus 12
                ' gives 36. TokiTsuki itself is left unchanged.
                meisairow.ZenkiShokyakuTuki += meisairow.TokiTsuki
                meisairow.TokiShokyakuGakuKbn = False
            Next
        End Sub

        ''' <summary>
        ''' HtsB16x07Meisaiをクリア
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB16x07xMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
            ' Every row stays in the table, but its asset description and amount columns are
            ' nulled for fresh entry.
            For Each meisairow As M_HtsB16x07MeisaiRow In transdata.HtsB16x07MeisaiData.M_HtsB16x07Meisai
                'データエントリ項目をクリア
                meisairow.SetShisanShuruiNull()
                meisairow.SetShisanKozouNull()
                meisairow.SetShisanSaimokuNull()
                meisairow.SetShutokuDateNull()
                meisairow.SetShutokuGakuNull()
                meisairow.SetAsshukuHikiateGakuNull()
                meisairow.SetSashihikiShutokuGakuNull()
            Next
        End Sub

        ''' <summary>
        ''' HtsJigyoshoInfoをクリア
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsJigyoshoInfo(ByVal transdata As HtsTransferHojinLogicResultData)
            ' The guard also skips the BasicInfo lookup, so an empty table needs no BasicInfo row.
            If transdata.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count = 0 Then Exit Sub
            ' Both bounds come from the same JigyoNendoCalc(Komon.ToJigyoNendo, 12) result. The
            ' second call repeats the first.
            Dim JigyoNendo As JigyoNendo = JigyoNendoCalc(Komon.ToJigyoNendo, 12)
            Dim FromNenGetsu As Date = JigyoNendo.FromJigyoNendo
            JigyoNendo = JigyoNendoCalc(Komon.ToJigyoNendo, 12)
            Dim ToNenGetsu As Date = JigyoNendo.ToJigyoNendo
            ' The month count between the two bounds comes from TsukisuUtil and is shared by all
            ' rows.
            Dim Tuki As Integer = TsukisuCalcUp(FromNenGetsu, ToNenGetsu)
            ' This expects at least one BasicInfo row, because row 0 is read directly.
            Dim seisanKbn As String = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
            For Each jigyoshorow As M_HtsJigyoshoInfoRow In transdata.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
                'ロジックにより項目を入力
                If Not KbnTransferShijiHojin Then
                    jigyoshorow.Tsukisu = Tuki
                Else
                    ' With the switch on, the Kaisan and Seisan values use the computed count, and
                    ' the Nashi value uses a fixed 6. Any other value leaves the row's Tsukisu as
                    ' it was.
                    If seisanKbn.Equals(SeisanKbnKaisan) OrElse seisanKbn.Equals(SeisanKbnSeisan) Then
                        jigyoshorow.Tsukisu = Tuki
                    ElseIf seisanKbn.Equals(SeisanKbnNashi) Then
                        jigyoshorow.Tsukisu = 6
                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' HtsYoteiDofukenをクリア
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsYoteiDofuken(
            ByVal transdata As HtsTransferHojinLogicResultData)
            For Each yoteidofukenRow As M_HtsYoteiDofukenRow In transdata.HtsYoteiDofukenData.M_HtsYoteiDofuken
                Dim c06releatedrow As M_HtsC06Row =
                transdata.HtsC06Data.M_HtsC06.FindByJimushoIDNaibuIDTodofukenCode(
                    yoteidofukenRow.JimushoID, yoteidofukenRow.NaibuID, yoteidofukenRow.TodofukenCode
                    )
                Dim chihobasicinforelatedrow As M_HtsChihoBasicInfoRow =
                transdata.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.FindByJimushoIDNaibuID(
                    yoteidofukenRow.JimushoID, yoteidofukenRow.NaibuID
                    )
                'データエントリをクリア
                yoteidofukenRow.ZenTsukisu = JigyoNendoTsukiRoundUp.ToString
                yoteidofukenRow.ShotokuWarigakuKbn = False
                yoteidofukenRow.FukakachiWarigakuKbn = False
                yoteidofukenRow.ShihonWarigakuKbn = False
                yoteidofukenRow.ShunyuWarigakuKbn = False
                yoteidofukenRow.ChihoHojinzeiTokubetsuzeigakuKbn = False
                ' The manual Warigaku flags and the corrected business-tax amount are reset, so
                ' the new period starts without overrides.
                yoteidofukenRow.SetShuseiJigyozeigakuNull()
                'ロジックにより項目を入力
                '前年度の課税に関する事項のうち、年税額と申告区分以外をコピー
                yoteidofukenRow.NZennenShotokuTotal = c06releatedrow.NShotokuwariSogakuKazeiGaku
                ' The taxable base combines the standard and reduced-rate parts. For example,
                ' 8,000,000 plus 1,000,000 is stored as 9,000,000.
                yoteidofukenRow.ShotokuKingakuKazei = c06releatedrow.ShotokuwariKazeiTotalGaku + c06releatedrow.ShotokuwariKeigenKazeiGaku
                yoteidofukenRow.ShotokuKingakuZeigaku = c06releatedrow.ShotokuwariZeiTotal + c06releatedrow.ShotokuwariKeigenZeiGaku
                yoteidofukenRow.NZennenShotokuUnder400Kazei = c06releatedrow.NShotokuwari400UnderKazeiGaku
                yoteidofukenRow.NZennenShotokuUnder400ZeiRitsu = c06releatedrow.NShotokuwari400UnderZeiRitsu
                yoteidofukenRow.NZennenShotoku400To800Kazei = c06releatedrow.NShotokuwari800UnderKazeiGaku
                yoteidofukenRow.NZennenShotoku400To800ZeiRitsu = c06releatedrow.NShotokuwari800UnderZeiRitsu
                yoteidofukenRow.NZennenShotokuOver400Kazei = c06releatedrow.NShotokuwari800OverKazeiGaku
                yoteidofukenRow.NZennenShotokuOver400ZeiRitsu = c06releatedrow.NShotokuwari800OverZeiRitsu
                yoteidofukenRow.NZennenShotokuKeigenZeiritsuKazei = c06releatedrow.NShotokuwariKeigenKazeiGaku
                yoteidofukenRow.NZennenShotokuKeigenZeiritsuZeiRitsu = c06releatedrow.NShotokuwariKeigenZeiRitsu
                yoteidofukenRow.NZennenFukakachiwariTotal = c06releatedrow.NFukakachiSogaku
                yoteidofukenRow.NZennenFukakachiwariKazei = c06releatedrow.NFukakachiKazeiGaku
                yoteidofukenRow.NZennenFukakachiwariZeiritsu = c06releatedrow.NFukakachiZeiRitsu
                yoteidofukenRow.NZennenShihonwariTotal = c06releatedrow.NShihonSogaku
                yoteidofukenRow.NZennenShihonwariKazei = c06releatedrow.NShihonKazeiGaku
                yoteidofukenRow.NZennenShihonwariZeiritsu = c06releatedrow.NShihonZeiRitsu
                ' The Shunyu total comes from ChihoBasicInfo rather than from C06.
                yoteidofukenRow.NZennenShunyuwariTotal = chihobasicinforelatedrow.NShunyuGaku
                yoteidofukenRow.NZennenShunyuwariKazei = c06releatedrow.NShunyuKazeiGaku
                yoteidofukenRow.NZennenShunyuwariZeiritsu = c06releatedrow.NShunyuZeiRitsu
                yoteidofukenRow.NZennenJigyoTokuteiKifuKojoGaku = c06releatedrow.NJigyoTokuteiKifuKojoGaku
                yoteidofukenRow.NZennenKasouKeiri = c06releatedrow.NKasoKeiriJigyoZeiKojoGaku
                yoteidofukenRow.NZennenSozeiJoyaku = c06releatedrow.NSozeiJigyoZeiKojoGaku
                ' The amount paid combines the C06 payment column with the interim payment. For
                ' example, 300,000 plus 150,000 gives 450,000.
                yoteidofukenRow.ZennenNofuJigyozeiShotoku = c06releatedrow.NofuJigyoZeiShotokuwariGaku + c06releatedrow.ChukanShotokuwariGaku
                yoteidofukenRow.ZennenNofuJigyozeiFukakachi = c06releatedrow.NofuJigyoZeiFukakachiGaku + c06releatedrow.ChukanFukakachiGaku
                yoteidofukenRow.ZennenNofuJigyozeiShihon = c06releatedrow.NofuJigyoZeiShihonGaku + c06releatedrow.ChukanShihonGaku
                yoteidofukenRow.ZennenNofuJigyozeiShunyu = c06releatedrow.NofuJigyoZeiShunyuGaku + c06releatedrow.ChukanShunyuGaku
                yoteidofukenRow.TominzeiYoteiShinkokuKbn = False
                yoteidofukenRow.SetTominzeiShuseiToukiHojinzeiNull()
                ' The equal-share month count is always set to "6" here, unlike the Sono2 table,
                ' where it depends on the first-period tax.
                yoteidofukenRow.TominzeiKintowariTsukisu = "6"
                yoteidofukenRow.NZennenMeisaiHojinzeiKobetu = chihobasicinforelatedrow.NKazeiStandardHojinSashihikiTotal
                yoteidofukenRow.NZennenMeisaiHojinzeiKobetuKakko = chihobasicinforelatedrow.NKazeiStandardShitohitokuZeigaku
                yoteidofukenRow.NZennenMeisaiHojinzeiWarigaku = c06releatedrow.NHojinZeiwariGaku
                yoteidofukenRow.NZennenMeisaiTodofukenKifuKojoGaku = c06releatedrow.NTokuteiKifuKojoGaku
                yoteidofukenRow.NZennenMeisaiForeignShotokuKojoGaku = c06releatedrow.NForeignShotokuKojoGaku
                yoteidofukenRow.NZennenMeisaiGaikokuHojinKojo = c06releatedrow.NForeignHojinKojoGaku
                yoteidofukenRow.NZennenMeisaiKasouKeiri = c06releatedrow.NKasoKeiriHojinZeiwariKojoGaku
                yoteidofukenRow.NZennenMeisaiSozeiJoyaku = c06releatedrow.NSozeiHojinZeiwariKojoGaku
                yoteidofukenRow.ZennenMeisaiNoufuHojinzeiKbn = False
                yoteidofukenRow.SetZennenMeisaiLeaseHojinzeiNull()
                ' The condition is true only when the period crosses the boundary, meaning the old
                ' period starts by 2019/09/30 and the new one starts on or after 2019/10/01. For
                ' example, Komon starting 2019/04/01 with NewKomon starting 2020/04/01 clears
                ' these fields, while a Komon starting 2020/04/01 copies them.
                If DateValue("2019/10/01") <= NewKomon.FromJigyoNendo AndAlso Komon.FromJigyoNendo <= DateValue("2019/09/30") Then '課税所得の全額控除（措法42の4⑨ 措通42の4(9)-6）開始年度以降は課税標準額算入に伴い過年度項目存在せずクリア
                    yoteidofukenRow.SetShotokuwariKazeiNull()
                    yoteidofukenRow.SetShotokuwariZeiritsuNull()
                    yoteidofukenRow.SetShunyuwariKazeiNull()
                    yoteidofukenRow.SetShunyuwariZeiritsuNull()
                    yoteidofukenRow.SetKasokeiriKojogakuNull()
                    yoteidofukenRow.SetSozeiKojogakuNull()
                Else
                    ' When the period does not cross the boundary, these columns are copied from
                    ' C06. NSozeiKojogaku reads C06's NSozeiJoyakuKojogaku column.
                    yoteidofukenRow.NShotokuwariKazei = c06releatedrow.NShotokuwariKazei
                    yoteidofukenRow.NShotokuwariZeiritsu = c06releatedrow.NShotokuwariZeiritsu
                    yoteidofukenRow.NShunyuwariKazei = c06releatedrow.NShunyuwariKazei
                    yoteidofukenRow.NShunyuwariZeiritsu = c06releatedrow.NShunyuwariZeiritsu
                    yoteidofukenRow.NKasokeiriKojogaku = c06releatedrow.NKasokeiriKojogaku
                    yoteidofukenRow.NSozeiKojogaku = c06releatedrow.NSozeiJoyakuKojogaku
                End If
                ' The identifiers and filing-office codes are carried over, so the new-period
                ' filing keeps the same destination.
                yoteidofukenRow.NSeiriNumber = c06releatedrow.NSeiriNumber
                yoteidofukenRow.NJimushoNumber = c06releatedrow.NJimushoNumber
                yoteidofukenRow.NHojinNumber = c06releatedrow.NHojinNumber
                yoteidofukenRow.NShinokuKbn = c06releatedrow.NShinokuKbn
                yoteidofukenRow.NTeishutsuKenzeiName = c06releatedrow.NTeishutsuKenzeiName
                yoteidofukenRow.NTeishutsuKenzeiNameKbn = c06releatedrow.NTeishutsuKenzeiNameKbn
                yoteidofukenRow.NEltaxChihoKokyoCode = c06releatedrow.NEltaxChihoKokyoCode
                yoteidofukenRow.NEltaxZeimuJimushoCode = c06releatedrow.NEltaxZeimuJimushoCode
                yoteidofukenRow.TominzeiKintowariCalcKbn = False
                ' The period being transferred from, Komon, becomes the row's prior period.
                yoteidofukenRow.ZennendoFrom = Komon.FromJigyoNendo
                yoteidofukenRow.ZennendoTo = Komon.ToJigyoNendo
                yoteidofukenRow.Bikou = ""
                ' All payment columns and their flags are nulled or reset, so nothing from the old
                ' period counts as paid in the new one.
                yoteidofukenRow.SetNofudofuHojinzeiNull()
                yoteidofukenRow.NofudofuHojinzeiKbn = False
                yoteidofukenRow.SetNofudofuKintowariNull()
                yoteidofukenRow.NofudofuKintowariKbn = False
                yoteidofukenRow.SetNofudofuEntaikinNull()
                yoteidofukenRow.SetNofudofuTotalNull()
                yoteidofukenRow.SetNofuJigyoShotokuwariNull()
                yoteidofukenRow.NofuJigyoShotokuwariKbn = False
                yoteidofukenRow.SetNofuJigyoFukakatiwariNull()
                yoteidofukenRow.NofuJigyoFukakatiwariKbn = False
                yoteidofukenRow.SetNofuJigyoShihonwariNull()
                yoteidofukenRow.NofuJigyoShihonwariKbn = False
                yoteidofukenRow.SetNofuJigyoShunyuwariNull()
                yoteidofukenRow.NofuJigyoShunyuwariKbn = False
                yoteidofukenRow.SetNofuJigyoChihohojintokubetsuNull()
                yoteidofukenRow.NofuJigyoChihohojintokubetsuKbn = False
                yoteidofukenRow.SetNofuJigyoEntaikinNull()
                yoteidofukenRow.SetNofuJigyoKashoshinkokuKasanNull()
                yoteidofukenRow.SetNofuJigyoFushinkokuKasanNull()
                yoteidofukenRow.SetNofuJigyoJukasanNull()
                yoteidofukenRow.SetNofuJigyoTotalNull()
                yoteidofukenRow.SetTotalNull()
            Next
        End Sub

        ''' <summary>
        ''' HtsYoteiDofukenSono2をクリア
        ''' </summary>
        ''' <param name="transData"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsYoteiDofukenSono2(
            ByVal transData As HtsTransferHojinLogicResultData)
            ' The guard also keeps the RoundDown test from reading mBeforeTransData when there are
            ' no rows.
            If transData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Count = 0 Then Exit Sub
            ' The test is evaluated once for all rows, using the first B01 row of mBeforeTransData
            ' rather than transData. It takes the amount per month times 6 and checks whether that
            ' is at most 100,000. For example, 240,000 over 12 months gives 120,000, so the result
            ' is False, while 180,000 gives 90,000, so the result is True.
            Dim RoundDown As Boolean =
            mBeforeTransData.HtsB01Data.M_HtsB01(0).SashihikiShotokuZei / JigyoNendoTsukiRoundUp * 6 <= 100000
            For Each YoteiDofukenSono2Row As M_HtsYoteiDofukenSono2Row In transData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2
                ' Each row needs a C06Sono2 row with the same three keys, because its result is
                ' used directly below.
                Dim C06Sono2RelatedRow As M_HtsC06Sono2Row =
                transData.HtsC06Sono2Data.M_HtsC06Sono2.FindByJimushoIDNaibuIDTodofukenCode(
                    YoteiDofukenSono2Row.JimushoID, YoteiDofukenSono2Row.NaibuID, YoteiDofukenSono2Row.TodofukenCode
                    )
                Dim ChihoBasicInfoRelatedRow As M_HtsChihoBasicInfoRow =
                transData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.FindByJimushoIDNaibuID(
                    YoteiDofukenSono2Row.JimushoID, YoteiDofukenSono2Row.NaibuID
                    )
                'データエントリの複写
                YoteiDofukenSono2Row.NSeiriNumber = C06Sono2RelatedRow.NSeiriNumber
                YoteiDofukenSono2Row.NJimushoNumber = C06Sono2RelatedRow.NJimushoNumber
                YoteiDofukenSono2Row.NHojinNumber = C06Sono2RelatedRow.NHojinNumber
                YoteiDofukenSono2Row.NShinokuKbn = C06Sono2RelatedRow.NShinokuKbn
                YoteiDofukenSono2Row.NTeishutsuKenzeiName = C06Sono2RelatedRow.NTeishutsuKenzeiName
                YoteiDofukenSono2Row.NTeishutsuKenzeiNameKbn = C06Sono2RelatedRow.NTeishutsuKenzeiNameKbn
                YoteiDofukenSono2Row.NEltaxChihoKokyoCode = C06Sono2RelatedRow.NEltaxChihoKokyoCode
                YoteiDofukenSono2Row.NEltaxZeimuJimushoCode = C06Sono2RelatedRow.NEltaxZeimuJimushoCode
                'ロジックにより計算する項目をクリア
                YoteiDofukenSono2Row.TominzeiYoteiShinkokuKbn = False
                YoteiDofukenSono2Row.SetTominzeiShuseiToukiHojinzeiNull()
                ' When the six-month amount is at or below 100,000, the equal-share month count is
                ' left null. Otherwise it is set to "6".
                If RoundDown Then
                    YoteiDofukenSono2Row.SetTominzeiKintowariTsukisuNull()
                Else
                    YoteiDofukenSono2Row.TominzeiKintowariTsukisu = "6"
                End If
                YoteiDofukenSono2Row.TominzeiKintowariCalcKbn = False
                ' As in ClearHtsYoteiDofuken, the prior-period month count is the text form of
                ' JigyoNendoTsukiRoundUp.
                YoteiDofukenSono2Row.ZenTsukisu = JigyoNendoTsukiRoundUp.ToString
                ' The D1 and D3 Warigaku flags and the special-tax flag are all reset to False.
                YoteiDofukenSono2Row.D1ShotokuWarigakuKbn = False
                YoteiDofukenSono2Row.D1FukakachiWarigakuKbn = False
                YoteiDofukenSono2Row.D1ShihonWarigakuKbn = False
                YoteiDofukenSono2Row.D3ShotokuWarigakuKbn = False
                YoteiDofukenSono2Row.D3FukakachiWarigakuKbn = False
                YoteiDofukenSono2Row.D3ShihonWarigakuKbn = False
                YoteiDofukenSono2Row.D3ShunyuWarigakuKbn = False
                YoteiDofukenSono2Row.TokubetsuzeigakuKbn = False
                YoteiDofukenSono2Row.SetShuseiJigyozeigakuNull()
                ' Komon's period is recorded as the prior period for the new filing.
                YoteiDofukenSono2Row.ZennendoFrom = Komon.FromJigyoNendo
                YoteiDofukenSono2Row.ZennendoTo = Komon.ToJigyoNendo
                ' Unlike ClearHtsYoteiDofuken, which sets Bikou to an empty string, this table
                ' nulls it.
                YoteiDofukenSono2Row.SetBikouNull()
                YoteiDofukenSono2Row.SetNofuShoriJikoNull()
                ' The payment columns are cleared with their flags, matching the same block in
                ' ClearHtsYoteiDofuken except for SetTotalNull.
                YoteiDofukenSono2Row.SetNofudofuHojinzeiNull()
                YoteiDofukenSono2Row.NofudofuHojinzeiKbn = False
                YoteiDofukenSono2Row.SetNofudofuKintowariNull()
                YoteiDofukenSono2Row.NofudofuKintowariKbn = False
                YoteiDofukenSono2Row.SetNofudofuEntaikinNull()
                YoteiDofukenSono2Row.SetNofudofuTotalNull()
                YoteiDofukenSono2Row.SetNofuJigyoShotokuwariNull()
                YoteiDofukenSono2Row.NofuJigyoShotokuwariKbn = False
                YoteiDofukenSono2Row.SetNofuJigyoFukakatiwariNull()
                YoteiDofukenSono2Row.NofuJigyoFukakatiwariKbn = False
                YoteiDofukenSono2Row.SetNofuJigyoShihonwariNull()
                YoteiDofukenSono2Row.NofuJigyoShihonwariKbn = False
                YoteiDofukenSono2Row.SetNofuJigyoShunyuwariNull()
                YoteiDofukenSono2Row.NofuJigyoShunyuwariKbn = False
                YoteiDofukenSono2Row.SetNofuJigyoChihohojintokubetsuNull()
                YoteiDofukenSono2Row.NofuJigyoChihohojintokubetsuKbn = False
                YoteiDofukenSono2Row.SetNofuJigyoEntaikinNull()
                YoteiDofukenSono2Row.SetNofuJigyoKashoshinkokuKasanNull()
                YoteiDofukenSono2Row.SetNofuJigyoFushinkokuKasanNull()
                YoteiDofukenSono2Row.SetNofuJigyoJukasanNull()
                YoteiDofukenSono2Row.SetNofuJigyoTotalNull()
            Next
        End Sub

    End Class

End Namespace
