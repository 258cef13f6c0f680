' Resets the per-form tables held in a HtsTransferHojinLogicResultData so they can carry into the
' next period, changing the rows in place. Balance-style tables copy each closing figure into the
' opening figure and then null the in-period and closing figures. Other tables null their amounts
' and set their Kbn flags to False. Single-row tables work only on row 0 and return early when
' empty; detail tables walk every row. The B06x03 detail routine also re-arranges the dated rows
' with MeisaiID 0–5 using Komon, MyUserContext.JimushoID and NewNaibuID, saves a copy into
' mZurashiMaeMesaiData and reads row 0 of the B06x03 summary table.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsTransferHojinLogic

#Region "メンバー"
#End Region

#Region "B05x01"

    ''' <summary>
    ''' Rolls the single B05x01 row forward one period: each group's closing balance becomes its
    ''' opening balance, then the in-period and closing columns are nulled.
    ''' </summary>
    Private Sub ClearHtsB05x01(ByVal transdata As HtsTransferHojinLogicResultData)
        ' An empty table is left untouched; there is no row 0 to roll forward.
        If 0 = transdata.HtsB05x01Data.M_HtsB05x01.Count() Then
            Return
        End If
        ' Inside each group the opening assignment must run before the closing column is nulled.
        ' Reversed, the opening value would come from a column that was just nulled.
        With transdata.HtsB05x01Data.M_HtsB05x01(0)
            '利益積立金額の計算
            .NRiekiReserveKishuTsumitate = .NRiekiReserveSashihikiTsumitate
            .SetRiekiReserveKichuGenshoNull()   '期中増減（減少）
            .SetRiekiReserveKichuZokaNull()     '期中増減（増加）
            .SetRiekiReserveSashihikiTsumitateNull()

            '（当期分）繰越損金の損金算入に係る控除額の計算
            .NKurikoshiKishuTsumitate = .NKurikoshiSashihikiTsumitate
            ' Unlike the other groups, the in-period decrease is set to the old closing amount
            ' rather than nulled. A closing of 500 therefore gives an opening of 500 and a
            ' decrease of 500.
            .NKurikoshiKichuGensho = .NKurikoshiSashihikiTsumitate
            .SetKurikoshiKichuZokaUchiNull()    '期中増減内（増加）
            .SetKurikoshiKichuZokaNull()        '2019/01/31 改造 増減金額
            .SetKurikoshiSashihikiTsumitateNull()

            '納税充当金又は未納法人税等の計算
            .NNozeiKishuTsumitate = .NNozeiSashihikiTsumitate
            .SetNozeiKichuGenshoNull()          '期中増減（減少）
            .SetNozeiKichuZokaNull()            '2019/01/31 改造 増減金額
            .SetNozeiSashihikiTsumitateNull()

            '未納道府県民税の計算
            .NMinoHojinKishuTsumitate = .NMinoHojinSashihikiTsumitate
            .SetMinoHojinKichuGenshoNull()
            ' Each amount reset in the unpaid-tax groups is paired with its Kbn flag set to False,
            ' so the flag and its amount are cleared together.
            .MinoHojinKichuGenshoKbn = False
            .SetMinoHojinKichuZokaChukanNull()
            .MinoHojinKichuZokaChukanKbn = False
            .SetMinoHojinKichuZokaKakuteiNull()
            .MinoHojinKichuZokaKakuteiKbn = False
            .SetMinoHojinSashihikiTsumitateNull()
            .MinoHojinSashihikiTsumitateKbn = False

            .NMinoDofukenKishuTsumitate = .NMinoDofukenSashihikiTsumitate
            .SetMinoDofukenKichuGenshoNull()
            .MinoDofukenKichuGenshoKbn = False
            .SetMinoDofukenKichuZokaChukanNull()
            .MinoDofukenKichuZokaChukanKbn = False
            .SetMinoDofukenKichuZokaKakuteiNull()
            .MinoDofukenKichuZokaKakuteiKbn = False
            .SetMinoDofukenSashihikiTsumitateNull()
            .MinoDofukenSashihikiTsumitateKbn = False

            .NMinoShichosonKishuTsumitate = .NMinoShichosonSashihikiTsumitate
            .SetMinoShichosonKichuGenshoNull()
            .MinoShichosonKichuGenshoKbn = False
            .SetMinoShichosonKichuZokaChukanNull()
            .MinoShichosonKichuZokaChukanKbn = False
            .SetMinoShichosonKichuZokaKakuteiNull()
            .MinoShichosonKichuZokaKakuteiKbn = False
            .SetMinoShichosonSashihikiTsumitateNull()
            .MinoShichosonSashihikiTsumitateKbn = False

            '利益積立金額及び未納税金(繰越損益金)合計の計算
            .NRiekiTsumitateKishuTsumitateTotal = .NRiekiTsumitateSashihikiTsumitateTotal
            .SetRiekiTsumitateKichuGenshoTotalNull()    '期中増減（減少）
            .SetRiekiTsumitateKichuZokaTotalNull()      '期中増減（増加）
            .SetRiekiTsumitateSashihikiTsumitateTotalNull()

            '資本金又は出資金額
            .NShihonShusshiKishuTsumitate = .NShihonShusshiSashihikiTsumitate
            .SetShihonShusshiKichuGenshoNull()      '期中増減（減少）
            .SetShihonShusshiKichuZokaNull()        '期中増減（増加）
            .SetShihonShusshiSashihikiTsumitateNull()
            .ShihonShusshiSashihikiTsumitateKbn = False

            '(別表５(１)より)資本金又は出資金の計
            .NShihonReserveKishuTsumitate = .NShihonReserveSashihikiTsumitate
            .SetShihonReserveKichuGenshoNull()      '期中増減（減少）
            .SetShihonReserveKichuZokaNull()        '期中増減（増加）
            .SetShihonReserveSashihikiTsumitateNull()

            .NShihonKishuTsumitate1 = .NShihonSashihikiTsumitate1
            .SetShihonKichuGensho1Null()      '期中増減（減少）
            .SetShihonKichuZoka1Null()        '期中増減（増加）
            .SetShihonSashihikiTsumitate1Null()

            .NShihonKishuTsumitate2 = .NShihonSashihikiTsumitate2
            .SetShihonKichuGensho2Null()      '期中増減（減少）
            .SetShihonKichuZoka2Null()        '期中増減（増加）
            .SetShihonSashihikiTsumitate2Null()

            ' The total's opening comes from NShihonSashihikiTsumitate, the same column nulled at
            ' the end of this block. This assignment must therefore stay above that
            ' SetShihonSashihikiTsumitateNull call.
            .NShihonKishuTsumitateTotal = .NShihonSashihikiTsumitate
            .SetShihonKichuGenshoTotalNull()      '期中増減（減少）
            .SetShihonKichuZokaTotalNull()        '期中増減（増加）
            .SetShihonSashihikiTsumitateNull()

        End With
    End Sub

    '2019/07/12 修正('19上期全庁様向け依頼外)
#Region "期中計算Ｆ内訳"
    ''' <summary>
    ''' 期中増減計算内訳Ｆ
    ''' </summary>
    ''' <param name="transdata"></param>
    ''' <remarks>2019/01/31 追記</remarks>
    Private Sub ClearHtsB05x01fMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

        ' Every detail row gets the same roll-forward: closing capital becomes opening capital,
        ' then the increase, decrease and closing columns are nulled. An empty table does nothing.
        For Each row In transdata.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai
            row.NKishuShihon = row.NSashihikiShihon
            row.SetTokiGenshoNull()
            row.SetTokiZokaNull()
            row.SetSashihikiShihonNull()
        Next

    End Sub

    ''' <summary>
    ''' 期中増減計算内訳Ｆ
    ''' </summary>
    ''' <param name="transdata"></param>
    ''' <remarks>2019/01/31 追記</remarks>
    Private Sub ClearHtsB05x01f(ByVal transdata As HtsTransferHojinLogicResultData)

        ' Only the remarks column of row 0 is cleared; an empty table returns at once.
        If 0 = transdata.HtsB05x01fData.M_HtsB05x01f.Count() Then
            Return
        End If
        With transdata.HtsB05x01fData.M_HtsB05x01f(0)
            .SetBikoNull()
        End With

    End Sub
#End Region
#End Region

#Region "B06x01内訳"

    ''' <summary>
    ''' Clears the amount columns of every individual-method detail row and resets its
    ''' KojoShotokuZei flag. The rows themselves stay in the table.
    ''' </summary>
    Private Sub ClearHtsB06x01KobetsuMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

        For Each row In transdata.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai
            row.SetShunyuKinNull()
            row.SetKazeiShotokuZeiNull()
            row.SetCalcBasicTsukiNull()
            row.SetGamponShoyuTsukiNull()
            row.SetKojoShotokuZeiNull()     'B06x01
            row.KojoShotokuZeiKbn = False
        Next

    End Sub

    Private Sub ClearHtsB06x01KambenMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

        For Each row In transdata.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai
            row.SetShunyuKinNull()
            row.SetKazeiShotokuZeiNull()
            row.SetKimatsuGamponSuNull()
            row.SetKishuGamponSuNull()
            ' TsukiwariKbn holds text, so the reset value is the string "0" rather than a number
            ' or Boolean.
            row.TsukiwariKbn = "0"
            row.PrintDelLineKbnLeft = False
            row.PrintDelLineKbnRight = False
            ' The nulled amount and its SashihikiGamponTsukiwariKbn flag are reset together, as is
            ' KojoShotokuZei below.
            row.SetSashihikiGamponTsukiwariNull()
            row.SashihikiGamponTsukiwariKbn = False
            row.SetShoyuKikanRateNull()
            row.SetKojoShotokuZeiNull()     'B06x01
            row.KojoShotokuZeiKbn = False
        Next

    End Sub

    Private Sub ClearHtsB06x01OtherMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

        ' For the other-items detail rows, the payment date, income, deducted tax and reference
        ' columns are all nulled.
        For Each row In transdata.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai
            row.SetShiharaiDateNull()
            row.SetShunyuKinNull()
            row.SetKojoShotokuZeiNull()
            row.SetSankoNull()
        Next

    End Sub

#End Region
#Region "B06x01"

    ''' <summary>
    ''' On row 0 of B06x01, only some amounts are nulled. For the dividend, discount-bond and other
    ''' lines only the Kbn flags go to False, so their stored amounts carry into the next period.
    ''' </summary>
    Private Sub ClearHtsB06x01(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB06x01Data.M_HtsB06x01.Count() Then
            Return
        End If
        With transdata.HtsB06x01Data.M_HtsB06x01(0)
            .SetKoshasaiYochokinShunyuKin1Null()             '公社債投資信託及び預貯金の収入金額(1)
            .SetKoshasaiYochokinKazeiShotokuZei1Null()           '公社債投資信託及び預貯金の所得の金額に係る所得税額(1)
            .ReikiHaitoShunyu1Kbn = False       '配当等の額(2)
            .ReikiHaitoKazeiShotoku1Kbn = False    '配当等の額に係る所得税額(2)
            .ReikiHaitoKojoShotoku1Kbn = False
            .SetShintakuShuekiShunyuUchi1Null()           '(内書)信託受益権の売買による損益金の額(3)
            .ShintakuShuekiShunyuUchi1Kbn = False
            .ShintakuShuekiShunyu1Kbn = False
            .SetShintakuShuekiKazeiShotokuUchi1Null()
            .ShintakuShuekiKazeiShotokuUchi1Kbn = False   '(内書)信託受益権の売買による損益金の額に係る所得税額(4)
            .ShintakuShuekiKazeiShotoku1Kbn = False
            .ShintakuShuekiKojoShotokuUchi1Kbn = False
            .ShintakuShuekiKojoShotoku1Kbn = False
            .WaribikisaiShunyu1Kbn = False
            .WaribikisaiKazeiShotoku1Kbn = False
            .WaribikisaiKojoShotoku1Kbn = False
            .OtherShunyu1Kbn = False
            .OtherKazeiShotoku1Kbn = False
            .OtherKojoShotoku1Kbn = False
            .SetKojoShotokuTotal1UchiNull()       '公社債の利子、配当等、割引債の償還差益及び信託受益権の売買による損益金の額につき差引後で申告した額(6)
            .SetShintakuShuekiKojoShotokuUchi1Null()
        End With
    End Sub
#End Region

#Region "B06x02内訳"

    ''' <summary>
    ''' For each addition detail row, only the foreign-income and non-taxable-income columns are
    ''' nulled.
    ''' </summary>
    Private Sub ClearHtsB06x02KasanMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

        For Each row In transdata.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai
            row.SetForeignShotokuNull()    '2019/12/03 修正('19秋別表２(1)(2)入力対応) 
            row.SetHikazeiShotokuNull()    '2019/12/03 修正('19秋別表２(1)(2)入力対応)
        Next

    End Sub

    ''' <summary>
    ''' The deduction detail rows get the same two-column reset as the addition rows.
    ''' </summary>
    Private Sub ClearHtsB06x02GenzanMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

        For Each row In transdata.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai
            row.SetForeignShotokuNull()    '2019/12/03 修正('19秋別表２(1)(2)入力対応) 
            row.SetHikazeiShotokuNull()    '2019/12/03 修正('19秋別表２(1)(2)入力対応)
        Next

    End Sub
#End Region

#Region "B06x02"

    ''' <summary>
    ''' Nulls the listed amount columns on row 0 of B06x02. The foreign-business-income Kbn flag
    ''' goes to False; the foreign and non-taxable pairs are nulled together.
    ''' </summary>
    Private Sub ClearHtsB06x02(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB06x02Data.M_HtsB06x02.Count() Then
            Return
        End If
        With transdata.HtsB06x02Data.M_HtsB06x02(0)

            .SetTokiHojinzeigakuKbnNull()
            .SetSenpakuSonkinSannyugakuNull()
            .SetSenpakuEkikinSannyugakuNull()
            .SetUnionLossSonkinFusannyugakuNull()
            .SetUnionLossExcessSonkinSannyugakuNull()
            .SetKojoGendoCalcChoseiForeignJigyoshoShotokuNull()
            .KojoGendoCalcChoseiForeignHiKazeiShotokuKbn = False

            .SetForeignTokiRiekiForeignNull()
            .SetForeignTokiRiekiHikazeiNull()
            .SetKojoForeignHojinZeiForeignNull()
            .SetKojoForeignHojinZeiHikazeiNull()
            .SetKousaihiSonkinFusannyuForeignNull()
            .SetKousaihiSonkinFusannyuHikazeiNull()
            .SetKashidaoreModoshiireForeignNull()
            .SetKashidaoreModoshiireHikazeiNull()
            .SetKashidaoreKuriireForeignNull()
            .SetKashidaoreKuriireHikazeiNull()
            .SetChihoChihoHojinZeiKbnNull()

        End With
    End Sub

    ''' <summary>
    ''' Clears row 0 of B06x02x02: two Kbn flags go to False, and the special deduction amounts are
    ''' nulled.
    ''' </summary>
    Private Sub ClearHtsB06x02x02(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB06x02x02Data.M_HtsB06x02x02.Count() Then
            Return
        End If
        With transdata.HtsB06x02x02Data.M_HtsB06x02x02(0)

            .NofuKojoForeignHojinZeiKbn = False
            .SetNofuRishiKojoForeignHojinZeiNull()
            .MinashiKojoForeignHojinZeiKbn = False
            .SetMinashiRishiKojoForeignHojinZeiNull()
            .SetSpecialKojoForeignHojinZeiNull()
            .SetTokiGengakuSpecialGengakuNull()
            ' All four earlier-period slots lose their from-date, to-date and amount together, so
            ' no slot keeps a partial range.
            .SetZenkiGengaku1KiNendoFromNull()
            .SetZenkiGengaku1KiNendoToNull()
            .SetZenkiGengaku1KiNull()
            .SetZenkiGengaku2KiNendoFromNull()
            .SetZenkiGengaku2KiNendoToNull()
            .SetZenkiGengaku2KiNull()
            .SetZenkiGengaku3KiNendoFromNull()
            .SetZenkiGengaku3KiNendoToNull()
            .SetZenkiGengaku3KiNull()
            .SetZenkiGengaku4KiNendoFromNull()
            .SetZenkiGengaku4KiNendoToNull()
            .SetZenkiGengaku4KiNull()
        End With
    End Sub
#End Region

#Region "B06x03"

    ''' <summary>
    ''' Rolls the B06x03 detail rows forward and re-arranges the dated rows with MeisaiID 0–5. Rows
    ''' that are too old or undated are cleared, a row in the window is moved to row 0, the first
    ''' gap in rows 1–5 is closed, and row 5 receives the current period.
    ''' </summary>
    Private Sub ClearHtsB06x03Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
        Dim dr As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
        ' Each row's next-period carryover becomes its previous-period carryover and is then
        ' nulled, for all four amount groups. This runs before any row is moved, so moved rows
        ' carry the rolled values.
        For Each dr In transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai
            dr.NKokuzeiYoyugakuZenkikurikoshigaku = dr.NKokuzeiYoyugakuYokukiKurikoshigaku
            dr.SetKokuzeiYoyugakuYokukiKurikoshigakuNull()
            dr.NDofukenYoyugakuZenkikurikoshigaku = dr.NDofukenYoyugakuYokukiKurikoshigaku
            dr.SetDofukenYoyugakuYokukiKurikoshigakuNull()
            dr.NShichosonYoyugakuZenkikurikoshigaku = dr.NShichosonYoyugakuYokukiKurikoshigaku
            dr.SetShichosonYoyugakuYokukiKurikoshigakuNull()
            dr.NKojoGendogakuOverZenkikurikoshigaku = dr.NKojoGendogakuOverYokukiKurikoshigaku
            dr.SetKojoGendogakuOverYokukiKurikoshigakuNull()
        Next

        '頭シフト
        Dim MotoJigyoNendoFromKomon As DateTime = Komon.FromJigyoNendo
        ' The current period's dates are read from Komon here; row 5 receives them at the end of
        ' this method.
        Dim MotoJigyoNendoToKomon As DateTime = Komon.ToJigyoNendo

        ' Still07JigyoNendoFrom/To are the period that TsukisuUtil.JigyoNendoCalc returns for
        ' Komon.ToJigyoNendo with 12. The date checks below use only its start date.
        Dim Still07JigyoNendoFrom As DateTime = _
                TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).FromJigyoNendo
        Dim Still07JigyoNendoTo As DateTime = _
                TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).ToJigyoNendo

        ' From3 and From2 bound the window [From3, From2). A row starting exactly three years
        ' before Still07JigyoNendoFrom is moved to row 0. One starting a day earlier is cleared,
        ' and one starting exactly two years before stays where it is.
        Dim Still07JigyoNendoFrom3 As DateTime = Still07JigyoNendoFrom.AddYears(-3)
        Dim Still07JigyoNendoTo3 As DateTime = Still07JigyoNendoTo.AddYears(-3)

        Dim Still07JigyoNendoFrom2 As DateTime = Still07JigyoNendoFrom.AddYears(-2)
        Dim Still07JigyoNendoTo2 As DateTime = Still07JigyoNendoTo.AddYears(-2)

        ' Row 0 is cleared first because it is the destination of the move below. Rows with
        ' MeisaiID 0 through 5 must exist for this office and NewNaibuID; otherwise dr is Nothing
        ' and the next call throws.
        dr = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                MyUserContext.JimushoID, NewNaibuID, 0)
        ClearB06x03MeisaiRow(dr)

        ' Rows 1–5 with no start date, or a start before From3, are emptied. The start date is
        ' compared only after the null check, because OrElse short-circuits.
        For i As Integer = 1 To 5
            dr = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                    MyUserContext.JimushoID, NewNaibuID, i)
            If dr.IsJigyoNendoFromNull OrElse dr.JigyoNendoFrom < Still07JigyoNendoFrom3 Then
                ClearB06x03MeisaiRow(dr)
            End If
        Next

        Dim drTo As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
        drTo = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                MyUserContext.JimushoID, NewNaibuID, 0)
        Dim ido2 As Boolean = False
        ' Rows whose start falls in the window are moved into row 0, leaving an empty source row.
        ' If several rows qualify, each overwrites row 0 and the highest MeisaiID wins. ido2
        ' records that a move happened.
        For i As Integer = 1 To 5
            dr = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                MyUserContext.JimushoID, NewNaibuID, i)
            If Not dr.IsJigyoNendoFromNull AndAlso _
                Still07JigyoNendoFrom3 <= dr.JigyoNendoFrom AndAlso _
                dr.JigyoNendoFrom < Still07JigyoNendoFrom2 Then
                '２事業年度前のｿｰｽdrをＤＢへ
                MoveB06x03MeisaiRow(dr, drTo)
                ido2 = True
            End If
        Next

        '２年繰り上げた状態のデーターをDB更新用に作成
        mZurashiMaeMesaiData = CType(transdata.HtsB06x03MeisaiData.Copy(), HtsB06x03MeisaiData)

        ' mZurashiMaeMesaiData now holds a copy taken after the clearing and the move to row 0,
        ' but before the gap closing and the row 5 update below. The loop then finds the first
        ' empty row among 1–4 that is followed by a fully dated row.
        For i As Integer = 2 To 5
            drTo = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                MyUserContext.JimushoID, NewNaibuID, i - 1)
            dr = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                MyUserContext.JimushoID, NewNaibuID, i)
            ' A slot counts as empty only when both dates are null, and the next row counts only
            ' when both dates are set. A row with a single date matches neither case.
            If drTo.IsJigyoNendoFromNull AndAlso _
                drTo.IsJigyoNendoToNull AndAlso _
                Not dr.IsJigyoNendoFromNull AndAlso _
                Not dr.IsJigyoNendoToNull Then
                '物件を下にシフト
                For ido As Integer = i To 5
                    drTo = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                            MyUserContext.JimushoID, NewNaibuID, ido - 1)
                    dr = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                            MyUserContext.JimushoID, NewNaibuID, ido)
                    MoveB06x03MeisaiRow(dr, drTo)
                Next
                ' Only the first gap is closed. [A, empty, B, C, D] becomes [A, B, C, D, empty],
                ' but [empty, A, empty, B, C] becomes [A, empty, B, C, empty] and its second gap
                ' stays.
                Exit For
            End If
        Next

        '今回事業年度に移動（＋0年：１期分）
        drTo = transdata.HtsB06x03MeisaiData.M_HtsB06x03Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                    MyUserContext.JimushoID, NewNaibuID, 5)
        ' Row 5 always receives the current period, whatever the shift above left in it. Only its
        ' dates and its four previous-period carryovers are set here.
        drTo.JigyoNendoFrom = MotoJigyoNendoFromKomon
        drTo.JigyoNendoTo = MotoJigyoNendoToKomon
        ' Requires row 0 of the B06x03 summary table. Its current-period next-period carryovers
        ' become the new row's previous-period carryovers.
        Dim ds As HtsB06x03Data.M_HtsB06x03Row = transdata.HtsB06x03Data.M_HtsB06x03(0)
        drTo.NKokuzeiYoyugakuZenkikurikoshigaku = ds.NTokiKokuzeiYoyugakuYokukiKurikoshigaku
        drTo.NDofukenYoyugakuZenkikurikoshigaku = ds.NTokiDofukenYoyugakuYokukiKurikoshigaku
        drTo.NShichosonYoyugakuZenkikurikoshigaku = ds.NTokiShichosonYoyugakuYokukiKurikoshigaku
        drTo.NKojoGendogakuOverZenkikurikoshigaku = ds.NTokiKojoGendogakuOverYokukiKurikoshigaku
    End Sub

    ''' <summary>
    ''' Copies first and clears second, so the source is wiped only after its values reach the
    ''' destination. Passing the same row as both arguments would leave it empty.
    ''' </summary>
    Private Sub MoveB06x03MeisaiRow(ByVal rowSrc As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow _
                    , ByVal rowDest As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow)
        CopyB06x03MeisaiRow(rowSrc, rowDest)
        ClearB06x03MeisaiRow(rowSrc)
    End Sub

    ''' <summary>
    ''' Copies all fifteen data columns through the N-prefixed properties, so null values carry over
    ''' as well. The key columns are not touched, and the destination keeps its JimushoID, NaibuID
    ''' and MeisaiID.
    ''' </summary>
    Private Sub CopyB06x03MeisaiRow(ByVal rowSrc As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow _
                    , ByVal rowDest As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow)

        rowDest.NJigyoNendoFrom = rowSrc.NJigyoNendoFrom
        rowDest.NJigyoNendoTo = rowSrc.NJigyoNendoTo
        rowDest.NKokuzeiYoyugakuZenkikurikoshigaku = rowSrc.NKokuzeiYoyugakuZenkikurikoshigaku
        rowDest.NKokuzeiYoyugakuTokiShiyogaku = rowSrc.NKokuzeiYoyugakuTokiShiyogaku
        rowDest.NKokuzeiYoyugakuYokukiKurikoshigaku = rowSrc.NKokuzeiYoyugakuYokukiKurikoshigaku
        rowDest.NDofukenYoyugakuZenkikurikoshigaku = rowSrc.NDofukenYoyugakuZenkikurikoshigaku
        rowDest.NDofukenYoyugakuTokiShiyogaku = rowSrc.NDofukenYoyugakuTokiShiyogaku
        rowDest.NDofukenYoyugakuYokukiKurikoshigaku = rowSrc.NDofukenYoyugakuYokukiKurikoshigaku
        rowDest.NShichosonYoyugakuZenkikurikoshigaku = rowSrc.NShichosonYoyugakuZenkikurikoshigaku
        rowDest.NShichosonYoyugakuTokiShiyogaku = rowSrc.NShichosonYoyugakuTokiShiyogaku
        rowDest.NShichosonYoyugakuYokukiKurikoshigaku = rowSrc.NShichosonYoyugakuYokukiKurikoshigaku
        rowDest.NKojoGendogakuOverZenkikurikoshigaku = rowSrc.NKojoGendogakuOverZenkikurikoshigaku
        rowDest.NKojoGendogakuOverTokiShiyogakuSoto = rowSrc.NKojoGendogakuOverTokiShiyogakuSoto
        rowDest.NKojoGendogakuOverTokiShiyogaku = rowSrc.NKojoGendogakuOverTokiShiyogaku
        rowDest.NKojoGendogakuOverYokukiKurikoshigaku = rowSrc.NKojoGendogakuOverYokukiKurikoshigaku
    End Sub

    ''' <summary>
    ''' Nulls exactly the columns that CopyB06x03MeisaiRow copies and leaves the key columns alone.
    ''' A cleared row can therefore still be found by FindByJimushoIDNaibuIDMeisaiID and reused as a
    ''' destination.
    ''' </summary>
    Private Sub ClearB06x03MeisaiRow(ByVal rowB06x03Meisai As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow)
        rowB06x03Meisai.SetJigyoNendoFromNull()
        rowB06x03Meisai.SetJigyoNendoToNull()
        rowB06x03Meisai.SetKokuzeiYoyugakuZenkikurikoshigakuNull()
        rowB06x03Meisai.SetKokuzeiYoyugakuTokiShiyogakuNull()
        rowB06x03Meisai.SetKokuzeiYoyugakuYokukiKurikoshigakuNull()
        rowB06x03Meisai.SetDofukenYoyugakuZenkikurikoshigakuNull()
        rowB06x03Meisai.SetDofukenYoyugakuTokiShiyogakuNull()
        rowB06x03Meisai.SetDofukenYoyugakuYokukiKurikoshigakuNull()
        rowB06x03Meisai.SetShichosonYoyugakuZenkikurikoshigakuNull()
        rowB06x03Meisai.SetShichosonYoyugakuTokiShiyogakuNull()
        rowB06x03Meisai.SetShichosonYoyugakuYokukiKurikoshigakuNull()
        rowB06x03Meisai.SetKojoGendogakuOverZenkikurikoshigakuNull()
        rowB06x03Meisai.SetKojoGendogakuOverTokiShiyogakuSotoNull()
        rowB06x03Meisai.SetKojoGendogakuOverTokiShiyogakuNull()
        rowB06x03Meisai.SetKojoGendogakuOverYokukiKurikoshigakuNull()
    End Sub

    ''' <summary>
    ''' On row 0 of B06x03, the deduction-limit Kbn flags go to False and the prefectural and
    ''' municipal limit amounts are nulled. The Toki…Yokuki carryovers that ClearHtsB06x03Meisai
    ''' reads are left intact.
    ''' </summary>
    Private Sub ClearHtsB06x03(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB06x03Data.M_HtsB06x03.Count() Then
            Return
        End If
        With transdata.HtsB06x03Data.M_HtsB06x03(0)
            .KojoGendogakuHojinzeiKbn = False
            .KojoGendogakuChihoHojinzeiKbn = False
            .SetKojoGendogakuDofukenZeiNull()
            .KojoGendogakuDofukenZeiKbn = False
            .SetKojoGendogakuShichosonZeiNull()
            .KojoGendogakuShichosonZeiKbn = False
        End With
    End Sub

#End Region

End Class
End Namespace
