' Prepares a transferred corporate tax dataset for the next period by editing the rows of a
' HtsTransferHojinLogicResultData in place. Each routine walks one table, nulls the amounts
' calculated for the earlier period and sets its Kbn flags to False. Some routines also copy
' earlier-period figures into "Zennen" columns or copy identifying fields from sibling tables in
' the same transData, matched on JimushoID and NaibuID plus a prefecture, municipality or detail
' key. Class-level members read here include Komon, NewKomon, mBeforeTransData,
' JigyoNendoTsukiRoundUp and KbnTransferShijiHojin, so they must be set before these routines run.
' Values copied from sibling tables reflect those tables' state at the time of the call.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.TsukisuUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsChihoBasicInfoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20JigyoshoMeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06Sono2Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenSono2JiyoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20MeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20x03Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20x03MeisaiData

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsTransferHojinLogic

#Region "前処理"

    ''' <summary>
    ''' Carries earlier-period prefectural figures into each YoteiDofukenSono2Jiyo row. The B01
    ''' corporate tax figure in mBeforeTransData is scaled to six months and decides whether the
    ''' corporate-tax detail columns are nulled or copied. The enterprise-tax D1/D3 columns and the
    ''' paid amounts are copied in every case.
    ''' </summary>
    Private Sub ClearHtsYoteiDofukenSono2Jiyo(ByVal transData As HtsTransferHojinLogicResultData)
        'データがない場合抜ける
        If transData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Count = 0 Then
            ' With no rows there is nothing to carry forward, and the B01 figure below is never
            ' read.
            Return
        End If
        'B-1ー4 第４０条第２項が適用される事業年度に係る税額の控除額 
        'B-1ー5 第４０条第３項が適用される事業年度に係る税額の控除額

        Dim isKobetsu As Boolean = (mBeforeTransData.HtsB01Data.M_HtsB01(0).SashihikiShotokuZei / (JigyoNendoTsukiRoundUp) * 6 <= 100000)

        ' isKobetsu is computed once before the loop and applies the same branch to every row.
        For Each row As M_HtsYoteiDofukenSono2JiyoRow In transData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo
            ' The lookups are used without a Nothing check, so each jiyo row is expected to have
            ' matching C06Sono2 and ChihoBasicInfo rows under the same keys. The ChihoBasicInfo
            ' row is read only in the Else branch.
            Dim childRowC06 As M_HtsC06Sono2Row = transData.HtsC06Sono2Data.M_HtsC06Sono2.FindByJimushoIDNaibuIDTodofukenCode(row.JimushoID, row.NaibuID, row.TodofukenCode)
            Dim childRowC20 As M_HtsChihoBasicInfoRow = transData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.FindByJimushoIDNaibuID(row.JimushoID, row.NaibuID)
            ' Example: a SashihikiShotokuZei of 240000 over 12 months gives 240000 / 12 * 6 =
            ' 120000, which is above 100000, so the figures are copied. At 180000 the result is
            ' 90000, and the detail columns are nulled instead.
            If isKobetsu Then
                row.SetZennenMeisaiHojinzeiKobetuNull()
                row.SetZennenMeisaiHojinzeiKobetuKakkoNull()
                row.SetZennenMeisaiHojinzeiWarigakuNull()
                row.SetZennenMeisaiTodofukenKifuKojoGakuNull()
                row.SetZennenMeisaiForeignShotokuKojoGakuNull()
                row.SetZennenMeisaiGaikokuHojinKojoNull()
                row.SetZennenMeisaiKasouKeiriNull()
                row.SetZennenMeisaiSozeiJoyakuNull()
            Else
                ' The corporate tax totals come from the municipal basic info row, and the
                ' per-prefecture split and deductions come from the C06Sono2 row.
                row.NZennenMeisaiHojinzeiKobetu = childRowC20.NKazeiStandardHojinSashihikiTotal
                row.NZennenMeisaiHojinzeiKobetuKakko = childRowC20.NKazeiStandardShitohitokuZeigaku
                row.NZennenMeisaiHojinzeiWarigaku = childRowC06.HojinZeiwariGaku
                row.NZennenMeisaiTodofukenKifuKojoGaku = childRowC06.NTokuteiKifuKojoGaku
                row.NZennenMeisaiForeignShotokuKojoGaku = childRowC06.NForeignShotokuKojoGaku
                row.NZennenMeisaiGaikokuHojinKojo = childRowC06.NForeignHojinKojoGaku
                row.NZennenMeisaiKasouKeiri = childRowC06.NKasoKeiriHojinZeiwariKojoGaku
                row.NZennenMeisaiSozeiJoyaku = childRowC06.NSozeiHojinZeiwariKojoGaku
            End If
            ' Everything from here on runs for both branches.
            row.ZennenMeisaiNoufuHojinzeiKbn = False
            row.SetZennenMeisaiTokubetsuTorimodoshiKojoGakuNull()
            ' Some earlier-period amounts combine two source columns. For example, a taxable total
            ' of 5000000 and a reduced-rate taxable amount of 1000000 give an income base of
            ' 6000000. The tax lines below are combined the same way.
            row.ND1ZennenShotokuwariTotal = childRowC06.ND1ShotokuwariSogakuKazeiGaku
            row.D1ZennenShotokuwariShotokuGaku = childRowC06.D1ShotokuwariKazeiTotalGaku + childRowC06.D1ShotokuwariKeigenKazeiGaku
            row.D1ZennenShotokuwariShotokuZeigaku = childRowC06.D1ShotokuwariZeiTotal + childRowC06.D1ShotokuwariKeigenZeiGaku
            row.D1ZennenFukakachiwariTotal = childRowC06.D1FukakachiSogaku
            row.D1ZennenFukakachiwariKazei = childRowC06.D1FukakachiKazeiGaku
            row.D1ZennenFukakachiwariZeiritsu = childRowC06.D1FukakachiZeiRitsu
            ' Each copied D1/D3 block is paired with a Kbn flag set to False.
            row.D1ZennenFukakachiwariZeigakuKbn = False
            row.D1ZennenShihonwariTotal = childRowC06.D1ShihonSogaku
            row.D1ZennenShihonwariKazei = childRowC06.D1ShihonKazeiGaku
            row.D1ZennenShihonwariZeiritsu = childRowC06.D1ShihonZeiRitsu
            row.D1ZennenShihonwariZeigakuKbn = False
            row.ND3ZennenShotokuwariTotal = childRowC06.ND3ShotokuwariSogaku
            row.ND3ZennenShotokuwariShotokuGaku = childRowC06.ND3ShotokuwariKazeiGaku
            row.ND3ZennenShotokuwariZeiritsu = childRowC06.ND3ShotokuwariZeiRitsu
            row.D3ZennenShotokuwariShotokuZeigakuKbn = False
            row.D3ZennenFukakachiwariTotal = childRowC06.D3FukakachiSogaku
            row.D3ZennenFukakachiwariKazei = childRowC06.D3FukakachiKazeiGaku
            row.D3ZennenFukakachiwariZeiritsu = childRowC06.D3FukakachiZeiRitsu
            row.D3ZennenFukakachiwariZeigakuKbn = False
            row.D3ZennenShihonwariTotal = childRowC06.D3ShihonSogaku
            row.D3ZennenShihonwariKazei = childRowC06.D3ShihonKazeiGaku
            row.D3ZennenShihonwariZeiritsu = childRowC06.D3ShihonZeiRitsu
            row.D3ZennenShihonwariZeigakuKbn = False
            row.ND3ZennenShunyuwariTotal = childRowC06.ND3ShunyuSogaku
            row.ND3ZennenShunyuwariKazei = childRowC06.ND3ShunyuKazeiGaku
            row.ND3ZennenShunyuwariZeiritsu = childRowC06.ND3ShunyuZeiRitsu
            row.D3ZennenShunyuwariZeigakuKbn = False
            row.NZennenJigyoTokuteiKifuKojoGaku = childRowC06.JigyoTokuteiKifuKojoGaku
            row.NZennenKasouKeiri = childRowC06.KasoKeiriJigyoZeiKojoGaku
            row.NZennenSozeiJoyaku = childRowC06.SozeiJigyoZeiKojoGaku
            ' Each amount already paid adds the interim payment to the payment on the return. For
            ' example, an interim payment of 300000 and a return payment of 200000 give 500000.
            row.D1NofuJigyoZeiShotokuwariGaku = childRowC06.D1ChukanShotokuwariGaku + childRowC06.D1NofuJigyoZeiShotokuwariGaku
            row.D1NofuJigyoZeiFukakachiGaku = childRowC06.D1ChukanFukakachiGaku + childRowC06.D1NofuJigyoZeiFukakachiGaku
            row.D1NofuJigyoZeiShihonGaku = childRowC06.D1ChukanShihonGaku + childRowC06.D1NofuJigyoZeiShihonGaku
            row.D3NofuJigyoZeiShotokuwariGaku = childRowC06.D3ChukanShotokuwariGaku + childRowC06.D3NofuJigyoZeiShotokuwariGaku
            row.D3NofuJigyoZeiFukakachiGaku = childRowC06.D3ChukanFukakachiGaku + childRowC06.D3NofuJigyoZeiFukakachiGaku
            row.D3NofuJigyoZeiShihonGaku = childRowC06.D3ChukanShihonGaku + childRowC06.D3NofuJigyoZeiShihonGaku
            row.D3NofuJigyoZeiShunyuGaku = childRowC06.D3ChukanShunyuGaku + childRowC06.D3NofuJigyoZeiShunyuGaku
            ' These copies come from C06Sono2 columns whose names don't match the target names one
            ' for one: the D3 income-split targets take the revenue-split (Shunyuwari) sources.
            row.ND1ShotokuwariKazei = childRowC06.NShotokuwariKazei
            row.ND1ShotokuwariZeiritsu = childRowC06.NShotokuwariZeiritsu
            row.ND3ShotokuwariKazei = childRowC06.NShunyuwariKazei
            row.ND3ShotokuwariZeiritsu = childRowC06.NShunyuwariZeiritsu
            row.NKasokeiriKojogaku = childRowC06.NKasokeiriKojogaku
            row.NSozeiKojogaku = childRowC06.NSozeiJoyakuKojogaku
        Next

    End Sub

    ''' <summary>
    ''' 納付／均等割に関する事項(道府県分その1)
    ''' </summary>
    ''' <param name="transData"></param>
    ''' <remarks></remarks>
    Private Sub ClearHtsC06(transData As HtsTransferHojinLogicResultData)
        ' Nulls every calculated amount in each C06 row and resets its Kbn flags. It then decides
        ' the per-capita office month count from the transfer mode and the liquidation category.
        Dim nendo As TsukisuUtil.JigyoNendo
        Dim chukanFrom As Date
        Dim chukanTo As Date
        Dim jigyoNendoTsuki As Integer
        Dim zenTsuki As Integer = 0 '前納付月数
        Dim ClearKbnKobetsu As Boolean
        Dim ClearKbn20141001 As Boolean
        Dim ClearKbn20150401 As Boolean
        Dim ClearKbn20160401 As Boolean
        Dim SeisanHojinKbn As String
        Dim Shihonkin As Decimal
        Dim KaisankanShihonkin As Decimal


        '＊＊＊基準額設定（始)
        nendo = JigyoNendoCalc(Komon.ToJigyoNendo, 12)
        ' Both calls pass the same arguments, so chukanFrom and chukanTo are the two ends of one
        ' period that JigyoNendoCalc derives from Komon.ToJigyoNendo and 12.
        chukanFrom = nendo.FromJigyoNendo
        nendo = JigyoNendoCalc(Komon.ToJigyoNendo, 12)
        chukanTo = nendo.ToJigyoNendo
        ' The month count of that period, as computed by TsukisuCalcDown, is the default value
        ' written to KintowariJimushoTsuki below.
        jigyoNendoTsuki = TsukisuCalcDown(chukanFrom, chukanTo)

        ' Each range flag compares NewKomon.FromJigyoNendo against its literals. The two-sided
        ' flags are True only when the start falls inclusively between both bounds, and the
        ' one-sided flags are True from their bound onward.
        ClearKbnKobetsu = Not (NewKomon.FromJigyoNendo < DateValue("2014/10/01") OrElse NewKomon.FromJigyoNendo > DateValue("2015/03/31"))

        ClearKbn20141001 = (NewKomon.FromJigyoNendo >= DateValue("2014/10/01"))

        ClearKbn20150401 = Not (NewKomon.FromJigyoNendo < DateValue("2015/04/01") OrElse NewKomon.FromJigyoNendo > DateValue("2016/03/31"))

        ClearKbn20160401 = (NewKomon.FromJigyoNendo >= DateValue("2016/04/01"))

        ' These inputs are read from the first row of each table, so each of those tables needs at
        ' least one row.
        SeisanHojinKbn = transData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
        Shihonkin = transData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin
        KaisankanShihonkin = transData.HtsB010CommonData.M_HtsB010Common(0).KaisanShihonkin

        '＊＊＊基準額設定（終)

        For Each row As M_HtsC06Row In transData.HtsC06Data.M_HtsC06
            ' The C06 loop has no early exit: every row, for every office and prefecture, is
            ' cleared the same way.
            row.SetKazeiHojinZeiNull()
            row.SetBunkatsuKazeiGakuNull()
            row.SetHojinZeiwariGakuNull()
            row.SetTokuteiKifuKojoGakuNull()
            row.SetForeignShotokuKojoGakuNull()
            row.SetForeignHojinKojoGakuNull()
            row.ForeignHojinKojoGakuKbn = False
            row.SetKasoKeiriHojinZeiwariKojoGakuNull()
            row.SetSashihikiHojinZeiwariGakuNull()
            row.SetKakuteiToukiHojinZeiwariGakuNull()
            row.SetKakuteiToukiHojinZeiwariChukanGakuNull()
            row.SetSozeiHojinZeiwariKojoGakuNull()
            row.SetNofuHojinZeiwariGakuNull()
            ' The month count held before this routine overwrites it is kept in zenTsuki, which is
            ' shared across iterations and holds the last non-null value seen.
            If Not row.IsKintowariJimushoTsukiNull Then
                zenTsuki = row.KintowariJimushoTsuki
            End If
            ' In the normal transfer the derived month count is used unconditionally. In the other
            ' mode the liquidation category decides the value.
            If KbnTransferShijiHojin = False Then
                'FromToチェック無し
                row.KintowariJimushoTsuki = jigyoNendoTsuki
            Else
                ' Both the dissolution and the liquidation categories receive the full derived
                ' month count.
                If SeisanHojinKbn.Equals(SeisanKbnKaisan) OrElse SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                    '連結子法人は転送
                    row.KintowariJimushoTsuki = jigyoNendoTsuki
                ElseIf SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                    ' With no liquidation the count is fixed at 6. Any category other than the
                    ' three tested leaves the existing value untouched.
                    row.KintowariJimushoTsuki = 6
                End If
            End If

            ' From here the per-capita, prefectural tax, enterprise tax, special tax and
            ' payment-slip amounts are all nulled, and their Kbn flags are set to False.
            row.KintowariNenGakuKbn = False
            row.SetKintowariNenKintowariGakuNull()
            row.KintowariNenKintowariGakuKbn = False
            row.SetKintowariKakuteiKintowariGakuNull()
            row.SetKintowariKakuteiKintowariChukanGakuNull()
            row.SetKintowariNofuKintowariGakuNull()
            row.SetNofuDofukenminZeiNull()
            row.SetMikomiNofuZeiNull()
            row.SetSashihikiDofukenminZeiNull()
            row.SetTokyoSpecialKazeiGakuNull()
            row.SetTokyoSpecialKazeiZeiNull()
            row.SetTokyoshichosonKazeiGakuNull()
            row.SetTokyoshichosonlKazeiZeiNull()
            row.SetShotokuwari400UnderKazeiGakuNull()
            row.SetShotokuwari400UnderZeiGakuNull()
            row.SetShotokuwari800UnderKazeiGakuNull()
            row.SetShotokuwari800UnderZeiGakuNull()
            row.SetShotokuwari800OverKazeiGakuNull()
            row.SetShotokuwari800OverZeiGakuNull()
            row.SetShotokuwariKazeiTotalGakuNull()
            row.SetShotokuwariZeiTotalNull()
            row.SetShotokuwariKeigenKazeiGakuNull()
            row.SetShotokuwariKeigenZeiGakuNull()
            row.SetShunyuZeiGakuNull()
            row.SetJigyoZeiTotalNull()
            row.SetJigyoTokuteiKifuKojoGakuNull()
            row.SetKasoKeiriJigyoZeiKojoGakuNull()
            row.SetKakuteiToukiJigyoZeiGakuNull()
            row.KakuteiToukiJigyoZeiGakuKbn = False
            row.SetKakuteiToukiJigyoZeiChukanGakuNull()
            row.SetChukanShotokuwariGakuNull()
            row.SetChukanFukakachiGakuNull()
            row.SetChukanShihonGakuNull()
            row.SetChukanShunyuGakuNull()
            row.SetSozeiJigyoZeiKojoGakuNull()
            row.SetNofuJigyoZeiGakuNull()
            row.SetNofuJigyoZeiShotokuwariGakuNull()
            row.NofuJigyoZeiShotokuwariGakuKbn = False
            row.SetNofuJigyoZeiFukakachiGakuNull()
            row.NofuJigyoZeiFukakachiGakuKbn = False
            row.SetNofuJigyoZeiShihonGakuNull()
            row.NofuJigyoZeiShihonGakuKbn = False
            row.SetNofuJigyoZeiShunyuGakuNull()
            row.SetNofuJigyoZeiMikomiGakuNull()
            row.SetSashihikiJigyoZeiNull()
            row.SetKasokeiriKojogakuNull()
            row.SetTokiChihohojinUpNull()
            row.SetTokiChihohojinNull()
            row.SetSozeiJoyakuKojogakuNull()
            row.SetNofusubekiTokubetsuzeigakuNull()
            row.SetMikomiNofuGakuNull()
            row.SetSashihikiNull()
            row.ShotokuwariZeiritsuKbn = False
            row.SetChoshuYuyoZeiGakuNull()
            row.SetKanpuchukanNofuGakuNull()
            row.YokukiChukanShinkokuYouhiKbn = False
            row.SetNofudofuHojinzeiNull()
            row.NofudofuHojinzeiKbn = False
            row.SetNofudofuKintowariNull()
            row.NofudofuKintowariKbn = False
            row.SetNofudofuEntaikinNull()
            row.SetNofudofuTotalNull()
            row.SetNofuJigyoShotokuwariNull()
            row.NofuJigyoShotokuwariKbn = False
            row.SetNofuJigyoFukakatiwariNull()
            row.NofuJigyoFukakatiwariKbn = False
            row.SetNofuJigyoShihonwariNull()
            row.NofuJigyoShihonwariKbn = False
            row.SetNofuJigyoShunyuwariNull()
            row.NofuJigyoShunyuwariKbn = False
            row.SetNofuJigyoChihohojintokubetsuNull()
            row.NofuJigyoChihohojintokubetsuKbn = False
            row.SetNofuJigyoEntaikinNull()
            row.SetNofuJigyoKashoshinkokuKasanNull()
            row.SetNofuJigyoFushinkokuKasanNull()
            row.SetNofuJigyoJukasanNull()
            row.SetNofuJigyoTotalNull()
            row.SetTotalNull()
            row.NofuDofukenminZeiKbn = False
            row.KanpuchukanNofuGakuKbn = False
        Next

    End Sub

    ''' <summary>
    ''' Refreshes each municipal per-capita detail row from the office detail row that has the same
    ''' four keys. It copies the ward name and code, the month count and the employee count.
    ''' </summary>
    Private Sub ClearHtsC20x03xMeisai(transdata As HtsTransferHojinLogicResultData)

        Dim c20xMeisai As M_HtsC20JigyoshoMeisaiRow = Nothing
        For Each row As M_HtsC20x03MeisaiRow In transdata.HtsC20x03MeisaiData.M_HtsC20x03Meisai
            ' The lookup result is reassigned on every pass, so a missing match never reuses the
            ' previous row's data.
            c20xMeisai = transdata.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.FindByJimushoIDNaibuIDShikuchosonCodeMeisaiID(row.JimushoID, row.NaibuID, row.ShikuchosonCode, row.MeisaiID)
            If c20xMeisai IsNot Nothing Then
                row.NKuName = c20xMeisai.NKuName
                row.NKuCode = c20xMeisai.NKuCode
                ' A detail with a non-blank ward name and a non-zero month count gets 6 months. A
                ' blank name or a zero month count falls back to the NTsuki value.
                If Not c20xMeisai.KuName.Trim.Equals(String.Empty) AndAlso c20xMeisai.Tsuki <> 0 Then
                    row.Tsuki = 6
                Else
                    row.NTsuki = c20xMeisai.NTsuki
                End If
                row.NJugyosha = c20xMeisai.NJugyosha
            End If
            ' The amount flag is cleared even when no matching detail row was found.
            row.KintowariGakuKbn = False
        Next
    End Sub

    ''' <summary>
    ''' Builds each municipal return row for the next period. It takes the corporate tax totals from
    ''' the single municipal basic info row and the per-municipality split, deductions and filing
    ''' identifiers from the C20Meisai row with the same keys. It then clears the amounts to be
    ''' paid.
    ''' </summary>
    Private Sub ClearHtsC20x03(transdata As HtsTransferHojinLogicResultData)

        Dim chiho As M_HtsChihoBasicInfoRow = transdata.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
        ' The split category is read once. The value "1" selects the Multi variant of the
        ' corporate tax split amount for every row.
        Dim tanbunFlg As Boolean = transdata.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn = "1" '地方税共同機構IF用市町村分割区分

        For Each row As M_HtsC20x03Row In transdata.HtsC20x03Data.M_HtsC20x03
            Dim c20x02Row As M_HtsC20MeisaiRow = transdata.HtsC20MeisaiData.M_HtsC20Meisai.FindByJimushoIDNaibuIDShikuchosonCode(row.JimushoID, row.NaibuID, row.ShikuchosonCode)
            ' The earlier period's rounded month count is stored as text. For example, 12 becomes
            ' "12".
            row.ZenTsukisu = JigyoNendoTsukiRoundUp.ToString()
            row.YoteiShinkokuZeigakuKbn = False
            row.SetShuseiShinkokuHojinzeiGakuNull()
            ' The per-capita office month count is fixed at 6 regardless of the earlier count.
            row.KintoWarigakuJimushoTsukisu = 6
            ' These two totals are company-wide and identical on every municipal row. Only the
            ' split and the deductions vary per municipality.
            row.NZennenMeisaiHojinzeiGaku = chiho.NKazeiStandardHojinSashihikiTotal
            row.NZennenMeisaiHojinzeiGakuKakko = chiho.NKazeiStandardShitohitokuZeigaku
            ' The C20Meisai row is used without a Nothing check, so every municipal row needs a
            ' matching detail row.
            If Not tanbunFlg Then
                row.NZennenMeisaiHojinWarigaku = c20x02Row.NKazeiStandardHojinZeiwariGaku
            Else
                row.NZennenMeisaiHojinWarigaku = c20x02Row.NKazeiStandardHojinZeiwariGakuMulti
            End If
            row.NZennenMeisaiShichosonTokuteiKifuKojo = c20x02Row.NShichosonTokuteiKifuKojoGaku
            row.NZennenMeisaiForeignShotokuKojoGaku = c20x02Row.NForeignShotokuKojoGaku
            row.NZennenMeisaiGaikokuKojo = c20x02Row.NForeignHojinKojoGaku
            row.NZennenMeisaiKasouKeiriKojo = c20x02Row.NKasoKeiriHojinZeiwariKojoGaku
            row.NZennenMeisaiSozeiJouyaku = c20x02Row.NSozeiJoyakuHojinKojoGaku
            row.ZennenMeisaiNoufuHojinzeiKbn = False
            row.SetZennenMeisaiShitoHitokukinNull()
            ' The earlier period's dates are taken from Komon, not from NewKomon.
            row.ZennenFrom = Komon.FromJigyoNendo
            row.ZennenTo = Komon.ToJigyoNendo
            row.SetChoushuYuyogakuNull()
            ' The filing identifiers, such as the reference number, office code, corporation
            ' number, submission target and the two local-tax office codes, carry over so the new
            ' return keeps its addressing.
            row.NSeiriNumber = c20x02Row.NSeiriNumber
            row.NJimushoCode = c20x02Row.NJimushoCode
            row.NHojinNumber = c20x02Row.NHojinNumber
            row.NShinkokuKbn = c20x02Row.NShinkokuKbn
            row.NTeishutsusakiName = c20x02Row.NTeishutsusakiName
            row.NTeishutsusakiNameKbn = c20x02Row.NTeishutsusakiNameKbn
            row.NEltaxChihoKokyoCode = c20x02Row.NEltaxChihoKokyoCode
            row.NEltaxZeimuJimushoCode = c20x02Row.NEltaxZeimuJimushoCode
            ' The payment block of corporate tax, per-capita tax, delinquency charge and total is
            ' reset for the new period.
            row.KintoWarigakuKingakuKbn = False
            row.SetNofuHojinzeiNull()
            row.NofuHojinzeiKbn = False
            row.SetNofuKintowariNull()
            row.NofuKintowariKbn = False
            row.SetNofuChienkinNull()
            row.SetNofuKingakuNull()
        Next

    End Sub

    ''' <summary>
    ''' Resets the first municipal basic info row. It nulls the income, tax base, deduction and
    ''' interim/final payment amounts, clears the related flags and resets the filing-base date
    ''' parts.
    ''' </summary>
    Private Sub ClearHtsChihoBasicInfo(transdata As HtsTransferHojinLogicResultData)

        ' An empty table is skipped, which also guards the index 0 read below. Rows after the
        ' first are never touched.
        If 0 = transdata.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            Return
        End If
        Dim row As M_HtsChihoBasicInfoRow = transdata.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
        row.SetShotokuGakuNull()
        row.ShotokuGakuKbn = False
        row.SetTokiKakuteiGakuNull()
        row.SetShinkokuKisoEraNull()
        row.SetShinkokuKisoYearNull()
        row.SetShinkokuKisoMonthNull()
        row.SetShinkokuKisoDayNull()
        ' The filing-base category goes back to "0" together with the nulled era, year, month and
        ' day parts.
        row.ShinkokuKisoKbn = "0"
        ' All four form-selection flags are set to True, so the next period starts on the new form
        ' layouts.
        row.NofuNewYoshikiSelectKbn = True
        row.YoteiNewYoshikiSelectKbn = True
        row.C06xNewYoshikiSelectKbn = True
        row.Y06x03NewYoshikiSelectKbn = True
        row.SetShotokuKasanShotokuZeiNull()
        row.SetShotokuToshiKuriireGakuNull()
        row.SetShotokuToshiModoshiGakuNull()
        row.SetShotokuGaikokuHojinZeiNull()
        row.ShotokuGaikokuHojinZeiKbn = False
        row.SetShotokuToukiKojoGakuNull()
        row.ShotokuToukiKojoGakuKbn = False
        row.SetShotokuSashihikiTotalNull()
        row.SetKazeiStandardZeigakuNull()
        row.SetKazeiStandardShitohitokuZeigakuNull()
        row.SetKazeiStandardSpecialKojoGakuNull()
        row.KazeiStandardSpecialKojoGakuKbn = False
        row.SetKazeiStandardKampuKojoGakuNull()
        row.KazeiStandardKampuKojoGakuKbn = False
        row.SetKazeiStandardTaishokuNenkinHojinZeiNull()
        row.SetKazeiStandardShotokuKojoGakuNull()
        row.SetKazeiStandardZanyoZaisanHojinZeiNull()
        row.SetKazeiStandardHojinSashihikiTotalNull()
        row.SetHojinShotokuGakuNull()
        row.SetShunyuGakuNull()
        row.SetDofuChukanNofuNull()
        row.SetJgyoChukanzeiNull()
        row.SetDofukakuteiNofuNull()
        row.SetDofukakuteikanpuNull()
        row.SetJgyokakuteiNofuNull()
        row.SetShichosonChukanNofuNull()
        row.SetShichosonkakuteiNofuNull()
        row.SetShichosonkakuteikanpuNull()
    End Sub
#End Region

End Class
End Namespace
