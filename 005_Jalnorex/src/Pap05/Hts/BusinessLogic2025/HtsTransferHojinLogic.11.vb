' Resets the calculated columns of the result tables held in HtsTransferHojinLogicResultData, one
' private Clear method per typed table, by setting amounts to null through the generated
' SetXxxNull calls and setting Kbn flags to False. Tables read only at row 0 are treated as
' single-row and return early when empty; the others are walked row by row. Some methods first
' copy a current value into a Zenki-named column of the same row (or of a keyed sibling row), so
' within a row each copy has to come before the clear of its source. The methods return nothing
' and change only the passed container's rows in place. They share no state except that container
' and the Komon member, which two of them read for period dates.
Option Strict On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsTransferHojinLogic

#Region " UPD2010110326 別表二(一)改正 ADD START"

        '内部メンバ定義------------------------------------------

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB11x01Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

            ' Every detail row is reset the same way: the derived amount columns are nulled, and
            ' then the current individual figures are moved into the Zenki columns before their
            ' own columns are cleared.
            For Each row As HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow In transdata.HtsB11x01MeisaiData.M_HtsB11x01Meisai
                With row

                    ' These thirteen columns are nulled outright with no carry-over, so they are
                    ' empty until the calculation fills them again.
                    .SetTokiKuriireGakuNull()
                    .SetKobetsu5YearsGakuNull()
                    .SetTampokenMikomiGakuNull()
                    .SetOtherHoshoMikomiGakuNull()
                    .SetOtherMikomiGakuNull()
                    .SetMikomiTotalNull()
                    .SetSaikenJogaiGakuNull()
                    .SetSashihikiSaikenGakuNull()
                    .SetKuriireLimit9611GakuNull()
                    .SetKuriireLimit9612GakuNull()
                    .SetKuriireLimit9613GakuNull()
                    .SetKuriireLimit9614GakuNull()
                    .SetKuriireLimitChokaGakuNull()

                    ' The flag is reset first and does not depend on any column value. The column
                    ' it goes with, KashidaoreTotalKasanGaku, is still read two steps later for
                    ' the carry-over.
                    .KashidaoreTotalKasanGakuKbn = False
                    ' The copy runs before SetKobetsuGakuNull, so the Zenki column receives the
                    ' value as it stood before this reset. For example, if NKobetsuGaku reads
                    ' 500000, then afterwards NZenkiKobetsuGaku is 500000 and KobetsuGaku is null.
                    .NZenkiKobetsuGaku = .NKobetsuGaku
                    .SetKobetsuGakuNull()

                    ' The Zenki receivable column takes its value from KashidaoreTotalKasanGaku,
                    ' not from a column with a matching name. The source is cleared right after
                    ' the copy, and the two ZenkiKobetsuUrikakeToki columns are cleared so they
                    ' can be recalculated from the value carried over.
                    .NZenkiKobetsuUrikakeGaku = .NKashidaoreTotalKasanGaku
                    .SetKashidaoreTotalKasanGakuNull()
                    .SetZenkiKobetsuUrikakeTokiKashidaoreGakuNull()
                    .SetZenkiKobetsuUrikakeTokiTaishoGakuNull()

                    ' Clearing the 23-or-24 selection last leaves no stale choice behind once the
                    ' amounts it chose between are gone.
                    .SetSelectGaku23Or24Null()
                End With
            Next row
        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB11x01(ByVal transdata As HtsTransferHojinLogicResultData)

            ' The guard is needed because this method reads only row 0. Indexing an empty typed
            ' table at 0 would throw, so an empty table is left untouched.
            If 0 = transdata.HtsB11x01Data.M_HtsB11x01.Count Then Return
            '1行のみ
            With transdata.HtsB11x01Data.M_HtsB11x01(0)

                ' These are the header-level counterparts of the per-row columns nulled in
                ' ClearHtsB11x01Meisai.
                .SetTokiKuriireTotalNull()
                .SetKuriireLimit9611TotalNull()
                .SetKuriireLimit9612TotalNull()
                .SetKuriireLimit9613TotalNull()
                .SetKuriireLimit9614TotalNull()
                .SetKuriireLimitChokaTotalNull()

                ' This is the same copy-then-clear step as in the detail rows, applied to the
                ' totals. NZenkiKobetsuTotal has to be assigned before SetKobetsuTotalNull, or the
                ' value carried over would be the cleared one.
                .NZenkiKobetsuTotal = .NKobetsuTotal
                .SetKobetsuTotalNull()

                ' As in the detail rows, the Zenki receivable total comes from
                ' KashidaoreTotalKasanTotal. That source is cleared right after it is copied.
                .NZenkiKobetsuUrikakeTotal = .NKashidaoreTotalKasanTotal
                .SetKashidaoreTotalKasanTotalNull()
                .SetZenkiKobetsuUrikakeTokiKashidaoreTotalNull()
                .SetZenkiKobetsuUrikakeTokiTaishoTotalNull()

                .SetSelect23Or24TotalNull()
            End With

        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB11x01x02Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

            ' Each detail row loses its balances, its non-deductible and deemed amounts and its
            ' bulk-reserve figures. Nothing is carried over, unlike the B11x01 detail rows.
            For Each row As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow In transdata.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai
                With row

                    .SetKimatsuZandakaNull()
                    .SetKashidaoreHininGakuNull()
                    .SetKashidaoreMinashiGakuNull()

                    .SetKobetsuUrikakeGakuNull()

                    .SetKinsenSaikenGakuNull()
                    .SetRenketsuUrikakeGakuNull()
                    .SetKimatsuIkkatsuGakuNull()
                    .SetSaikenHininGakuNull()
                    .SetSashihikiIkkatsuGakuNull()
                End With
            Next row

        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB11x01x02(ByVal transdata As HtsTransferHojinLogicResultData)

            ' Only row 0 is used, so an empty table returns here and is not indexed.
            If 0 = transdata.HtsB11x01x02Data.M_HtsB11x01x02.Count Then Return

            '1行のみ
            With transdata.HtsB11x01x02Data.M_HtsB11x01x02(0)

                .SetToukiKuriireGakuNull()

                .SetKimatsuIkkatsuChoboTotalNull()

                .SetKuriireKashidaoreJissekiRitsuNull()

                .SetKojogoKimatsuIkkatsuChoboTotalNull()

                ' Both print flags go back to False together with the limit flag below, so no line
                ' from an earlier result stays marked.
                .KuriirePrintDelLineKbnLeft = False
                .KuriirePrintDelLineKbnRight = False

                .SetKuriireLimitGakuNull()
                .KuriireLimitGakuKbn = False

                .SetKuriireLimitChokaGakuNull()

                .SetBefore3YearsKimatsuIkkatsuChoboTotalNull()
                ' Unlike the surrounding columns, these two are reset to the fixed numbers 3 and
                ' 36 rather than to null.
                .Before3YearsJigyoNendo = 3
                .SetBefore3YearsKimatsuIkkatsuChoboNenwariNull()
                .SetBefore3YearsKashidaoreSonshitsuINull()
                .SetBefore3YearsKashidaoreSonshitsuRoNull()
                .SetBefore3YearsKashidaoreSonshitsuNiNull()
                .SetBefore3YearsKashidaoreSonshitsuTotalNull()
                .Before3YearsKashidaoreSonshitsuTsuki = 36
                .SetBefore3YearsKashidaoreSonshitsuTsukiwariNull()

                ' The rate and the totals below are results computed from the detail rows, so they
                ' are nulled together with those rows' columns.
                .SetKashidaoreJissekiRitsuNull()

                .SetKimatsuZandakaTotalNull()
                .SetKashidaoreHininTotalNull()
                .SetKashidaoreMinashiTotalNull()

                .SetKobetsuUrikakeSaikenTotalNull()
                .SetRenketsuUrikakeTotalNull()
                .SetKimatsuIkkatsuTotalNull()
                .SetSaikenHininTotalNull()
                .SetSashihikiIkkatsuTotalNull()

                ' The columns with the To120331 suffix are nulled in the same way as the other
                ' totals.
                .SetKimatsuIkkatsuTotalTo120331Null()

                .SetSaikenKojoTotalTo120331Null()
                .SetSaikenKojoRateNull()
                .SetSaikenKojoTotalNull()

            End With

        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05(ByVal transdata As HtsTransferHojinLogicResultData)

            ' The guard returns on an empty table. A For Each over zero rows would also do
            ' nothing, so the guard changes no result.
            If 0 = transdata.HtsC06x05Data.M_HtsC06x05.Count Then Return
            '複数行可
            For Each row As HtsC06x05Data.M_HtsC06x05Row In transdata.HtsC06x05Data.M_HtsC06x05

                With row
                    '所得金額又は欠損金額
                    .SetShotokuGakuNull()
                    ' Each nulled amount in this method is paired with a Kbn flag reset to False
                    ' where one exists. The subtotal flags such as KasanSubTotalKbn are cleared
                    ' even though no amount column goes with them here.
                    .ShotokuGakuKbn = False
                    .SetKasanShotokuZeigakuNull()
                    .SetKasanBumpaiChoseiForeignGakuNull()
                    .SetKasanReserveKuriireGakuNull()
                    .SetKasanForeignZeigakuNull()
                    .SetKasanItenShisanJotoRiekiGakuNull()
                    .KasanSubTotalKbn = False

                    .SetGenzanReserveReinyuGakuNull()
                    .SetGenzanJigyoShotokuGaiForeignZeigakuNull()
                    .SetGenzanJigyoShotokuForeignZeigakuNull()
                    .SetGenzanTokuteiHojinHaitoGakuNull()
                    .SetGenzanTokuteiShintakuBumpaiGakuNull()
                    .SetGenzanItenShisanJotoSonshitsuGakuNull()
                    .GenzanSubTotalKbn = False
                    .KariTotalKbn = False
                    .SetForeignKizokuShotokuNull()
                    .ForeignKizokuShotokuKbn = False
                    '再計
                    .ReKariTotalKbn = False
                    ' The non-taxable income columns are nulled. Only the mining and medical ones
                    ' have flags of their own to reset, which are handled alongside them.
                    .SetHikazeiRingyoShotokuGakuNull()
                    .SetHikazeiSaikutsuShotokuGakuNull()
                    .HikazeiSaikutsuShotokuGakuKbn = False
                    .SetHikazeiIryoShotokuGakuNull()
                    .HikazeiIryoShotokuGakuKbn = False
                    .SetHikazeiNogyoShotokuGakuNull()
                    '小計の行をクリア
                    .HikazeiSubTotalKbn = False
                    '差引所得金額
                    .SahihikiShotokuTotalKbn = False

                    ' The two loss-deduction amounts are cleared together with their flags, so
                    ' neither a figure nor its marker from a previous result remains.
                    .SetSaigaiKessonToukiKojoGakuNull()
                    .SaigaiKessonToukiKojoGakuKbn = False
                    .SetSaimuKessonToukiKojoGakuNull()
                    .SaimuKessonToukiKojoGakuKbn = False
                    '再々々計（所得金額又は欠損金額）
                    .ReSahihikiShotokuTotalKbn = False
                    '新鉱床探鉱準備金特別控除額
                    .SetShinKoshoTankoSpecialKojoNull()
                    '農業経営基盤強化準備金積立額等の損金算入額
                    .SetNogyoKeieiJumbiKinSonkinsannyuNull()
                    .SetNoyochiAsshukuGakuSonkinsannyuNull()
                    .SetNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuNull()
                    .SetKukoSeibiJumbiKinSonkinsannyuNull()
                    .SetChubuKukoSeibiJumbiKinSonkinsannyuNull()
                    .SetSaitoshiJumbiKinSonkinsannyuNull()
                    ' Both directions of the TokubetsuJigyo adjustment are nulled, so neither
                    ' remains from a previous result.
                    .SetTokubetsuJigyoEkikinsannyuNull()
                    .SetTokubetsuJigyoSonkinsannyuNull()

                    .SetPatentJotoSpecialKojoSogakuNull()

                    '所得金額又は欠損金額
                    .ShotokuTotalKbn = False

                    ' The last four columns, including the free-text Biko, are nulled for every
                    ' row. Any note typed into this table is therefore also discarded.
                    .SetSaikutsuSanteiShotokuGakuNull()
                    .SetSaikutsuSeisanhinShunyuGakuNull()
                    .SetSaikutsuKobutsuGakuNull()
                    .SetBikoNull()

                End With
            Next row

        End Sub

        ''' <summary>
        ''' For every row, this method resets the tax-rate flags and nulls the revenue totals and
        ''' their ratios.
        ''' </summary>
        Private Sub ClearHtsC06x14(ByVal transData As HtsTransferHojinLogicResultData)

            ' There is no count guard; an empty table simply runs the loop zero times.
            For Each row As HtsC06x14Data.M_HtsC06x14Row In transData.HtsC06x14Data.M_HtsC06x14

                With row

                    ' The three band flags and the reduced-rate flag are all set to False,
                    ' whatever was selected before.
                    .Nen400ikaZeiritsuKbn = False
                    .Nen800ikaZeiritsuKbn = False
                    .Nen800ChoZeiritsuKbn = False

                    .KeigenZeiritsuKbn = False

                    ' Each revenue total is cleared together with its ratio, and the
                    ' business-revenue pair also has its rate flag reset.
                    .SetShunyugakuTotalNull()
                    .SetShunyugakuShunyuwariNull()
                    .SetJigyoShunyugakuTotalNull()
                    .SetJigyoShunyugakuShunyuwariNull()
                    .JigyoShunyugakuZeiritsuKbn = False

                End With

            Next row

        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x02(ByVal transdata As HtsTransferHojinLogicResultData)

            ' The rows are walked one by one, and the guard only skips a loop that would run zero
            ' times anyway.
            If 0 = transdata.HtsC06x05x02Data.M_HtsC06x05x02.Count Then Return
            '複数行可
            For Each row As HtsC06x05x02Data.M_HtsC06x05x02Row In transdata.HtsC06x05x02Data.M_HtsC06x05x02

                With row
                    '単年度損益
                    .SetTannendoSonekiGakuNull()

                    .SetKokunaiShotokuJugyoshaSuNull()
                    .SetKokunaiShunyuJugyoshaSuNull()

                    .SetShihonTsumitateGenshoGakuNull()
                    .SetShihonTsumitateZokaGakuNull()

                    .SetBikoZogenNull()

                    ' The two total columns are nulled only when Komon.FromJigyoNendo is on or
                    ' after NEW_BEPPYO_NENDO. For an earlier period they keep their values, but
                    ' the two flags below are still reset in both cases.
                    If NEW_BEPPYO_NENDO <= Komon.FromJigyoNendo Then
                        .SetShihonGenshoTotalNull()
                        .SetShihonZokaTotalNull()
                    End If
                    ' These flags are reset unconditionally, outside the date check above.
                    .ShihonGenshoTotalKbn = False
                    .ShihonZokaTotalKbn = False

                End With
            Next row

        End Sub

        ''' <summary>
        ''' For every row, this method nulls the foreign, non-taxable and computed pay, interest and
        ''' rent amounts, and resets the three foreign-amount flags.
        ''' </summary>
        Private Sub ClearHtsC06x05x02x02(ByVal transdata As HtsTransferHojinLogicResultData)

            If 0 = transdata.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Count Then Return

            ' Each foreign amount is reset together with its Kbn flag. The non-taxable and
            ' computed groups below have no flags to reset.
            For Each row As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row In transdata.HtsC06x05x02x02Data.M_HtsC06x05x02x02
                With row

                    .SetForeignHoshuKyuyoGakuNull()
                    .ForeignHoshuKyuyoGakuKbn = False

                    .SetForeignJunShiharaiRishiGakuNull()
                    .ForeignJunShiharaiRishiGakuKbn = False

                    .SetForeignJunShiharaiChinshakuGakuNull()
                    .ForeignJunShiharaiChinshakuGakuKbn = False

                    .SetHikazeiRingyoHoshuKyuyoGakuNull()
                    .SetHikazeiRingyoJunShiharaiRishiGakuNull()
                    .SetHikazeiRingyoJunShiharaiChinshakuGakuNull()

                    .SetHikazeiKobutsuHoshuKyuyoGakuNull()
                    .SetHikazeiKobutsuJunShiharaiRishiGakuNull()
                    .SetHikazeiKobutsuJunShiharaiChinshakuGakuNull()

                    .SetHikazeiNogyoHoshuKyuyoGakuNull()
                    .SetHikazeiNogyoJunShiharaiRishiGakuNull()
                    .SetHikazeiNogyoJunShiharaiChinshakuGakuNull()

                    .SetSanteiHoshuKyuyoGakuNull()
                    .SetSanteiJunShiharaiRishiGakuNull()
                    .SetSanteiJunShiharaiChinshakuGakuNull()

                    .SetSeisanShunyuGakuNull()

                    .SetKazeiStandardKobutsuGakuNull()

                End With

            Next row

        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x02x03(ByVal transdata As HtsTransferHojinLogicResultData)

            ' Only row 0 is touched, so the guard keeps an empty table from being indexed.
            If 0 = transdata.HtsC06x05x02x03Data.M_HtsC06x05x02x03.Count Then Return
            '1行のみ
            With transdata.HtsC06x05x02x03Data.M_HtsC06x05x02x03(0)
                ' Only this flag is reset; every other column of the row keeps its value.
                .ShunyuShihonkinKbn = False
            End With
        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x02x04ZenkiMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

            '複数行可
            For Each row As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow In transdata.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai
                ' Each prior-period row is matched to the current-period row that has the same
                ' JimushoID, NaibuID and MeisaiID through the typed key lookup, which returns
                ' Nothing if no row matches. A matching current-period row is therefore required
                ' for every prior-period row.
                With row

                    '当期データをコピー

                    Dim rowTouki As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow _
                        = transdata.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.FindByJimushoIDNaibuIDMeisaiID( _
                                row.JimushoID, row.NaibuID, row.MeisaiID)

                    ' Every copied column is read from the current-period row at call time. This
                    ' means the order of this method relative to ClearHtsC06x05x02x04ToukiMeisai
                    ' decides what gets carried over.
                    .NKogaishaName = rowTouki.NKogaishaName
                    .NKogaishaAddress = rowTouki.NKogaishaAddress
                    .NHakkoKabu = rowTouki.NHakkoKabu
                    .NHoyuJikoKabu = rowTouki.NHoyuJikoKabu
                    .NKansetsuHoyuKabu = rowTouki.NKansetsuHoyuKabu
                    .NHoyuKabuChoboGaku = rowTouki.NHoyuKabuChoboGaku
                    .NKashitsukeGaku = rowTouki.NKashitsukeGaku
                    .NShasaiGaku = rowTouki.NShasaiGaku

                End With

            Next row


        End Sub


        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x02x04ToukiMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

            '複数行可
            For Each row As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow In transdata.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai
                ' Only the six amount columns are nulled. The name and address columns are left in
                ' place, and ClearHtsC06x05x02x04ZenkiMeisai copies them.
                With row
                    .SetHakkoKabuNull()
                    .SetHoyuJikoKabuNull()
                    .SetKansetsuHoyuKabuNull()
                    .SetHoyuKabuChoboGakuNull()
                    .SetKashitsukeGakuNull()
                    .SetShasaiGakuNull()
                End With
            Next row


        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x02x04(ByVal transdata As HtsTransferHojinLogicResultData)

            ' Only row 0 is used, and an empty table returns before it is indexed.
            If 0 = transdata.HtsC06x05x02x04Data.M_HtsC06x05x02x04.Count Then Return
            '1行のみ
            With transdata.HtsC06x05x02x04Data.M_HtsC06x05x02x04(0)

                ' The two dates are read from Komon.FromJigyoNendo and Komon.ToJigyoNendo before
                ' any column of the row changes.
                Dim ZenkiTasizaTo As Date

                Dim ZenkiTasizaFrom As Date = Komon.FromJigyoNendo
                ZenkiTasizaTo = Komon.ToJigyoNendo


                ' Each current-period figure is copied into its Zenki column before the current
                ' column is nulled, and the same applies to the bond amount two lines below.
                .NZenkiShisanChoboGaku = .NToukiShisanChoboGaku

                .SetToukiShisanChoboGakuNull()
                .NZenkiShasaiGaku = .NToukiShasaiGaku

                .SetToukiShasaiGakuNull()

                ' The current FromJigyoNendo and ToJigyoNendo become the stored Zenki period
                ' dates, together with the amounts carried over above.
                .ZenkiJigyoNendoDateFrom = ZenkiTasizaFrom
                .ZenkiJigyoNendoDateTo = ZenkiTasizaTo

            End With

        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x03Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

            '複数行可
            For Each row As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow In transdata.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai

                ' Each row loses its pay amount and its note.
                With row
                    .SetKyuyoGakuNull()
                    .SetBikoNull()
                End With
            Next row


        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x03(ByVal transdata As HtsTransferHojinLogicResultData)

            ' The guard returns on an empty table. A For Each over zero rows would also do
            ' nothing, so the guard changes no result.
            If 0 = transdata.HtsC06x05x03Data.M_HtsC06x05x03.Count Then Return
            '複数行可
            For Each row As HtsC06x05x03Data.M_HtsC06x05x03Row In transdata.HtsC06x05x03Data.M_HtsC06x05x03

                ' Every pay adjustment, pension and mutual-aid amount is nulled, along with the
                ' note, so the table has no amounts left after this runs.
                With row
                    .SetKyuyoKagenzanGakuNull()
                    .SetBikoNull()
                    .SetTaishokuKyosaiGakuNull()
                    .SetKakuteiKyufuKigyoNenkinGakuNull()
                    .SetKigyoNenkinGakuNull()
                    .SetKojinNenkinGakuNull()
                    .SetKinroKyufuShintakuGakuNull()
                    .SetKinroKikinShintakuGakuNull()
                    .SetKoseiKikinSogakuNull()
                    .SetKoseiKikinDaikoGakuNull()
                    .SetTekikakuTaishokuNennkinGakuNull()
                    .SetKoseiKikinHaraiGakuNull()
                    .SetKakuteiKyufuKigyoNenkinHaraiGakuNull()
                    .SetTekikakuNenkinHaraiGakuNull()
                    .SetTokuteiTaishokuKyosaiHaraiGakuNull()
                    .SetTekikakuNenkinRyuhoIkanGakuNull()
                    .SetKigyoNenkinKobetsuHaraiGakuNull()
                    .SetKigyoNenkinKakoSaimuHaraiGakuNull()
                End With
            Next row


        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x03x02HihakenMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

            '複数行可
            For Each row As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow In transdata.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai
                ' Each row loses its payment, head-count, hours and second-note values.
                With row
                    .SetHakenmotoShiharaiGakuNull()
                    .SetHakenmotoRodoNinNull()
                    .SetHakenmotoRodoTimeNull()
                    .SetHakenmotoBiko2Null()
                End With
            Next row


        End Sub

        ''' <summary>
        ''' クリア処理
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x03x02HakenMeisai(ByVal transdata As HtsTransferHojinLogicResultData)


            '複数行可
            For Each row As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow In transdata.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai
                ' Each row loses its pay, payment, head-count, hours and note values.
                With row
                    .SetHakensakiRodoHoshuKyuyoGakuNull()
                    .SetHakensakiShiharaiGakuNull()
                    .SetHakensakiRodoNinNull()
                    .SetHakensakiRodoTimeNull()
                    .SetBikoNull()
                End With
            Next row

        End Sub

        ''' <summary>
        ''' クリア項目
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x04ShiharaiMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

            ' Each row loses its interest, borrowing balance and note.
            For Each row As HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow In transdata.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai

                With row

                    .SetShiharaiRishiGakuNull()
                    .SetKariireKimatsuGenzaiGakuNull()
                    .SetBikoNull()
                End With
            Next row

        End Sub

        ''' <summary>
        ''' クリア項目
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x04UketoriMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

            ' Each row loses its interest, loan balance and note.
            For Each row As HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow In transdata.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai

                With row

                    .SetUketoriRishiGakuNull()
                    .SetKashitsukeKimatsuGenzaiGakuNull()
                    .SetUketoriBikoNull()
                End With
            Next row

        End Sub

        ''' <summary>
        ''' クリア項目
        ''' </summary>
        ''' <param name="transdata">計算結果格納用データテーブル</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC06x05x05UketoriMeisai(ByVal transdata As HtsTransferHojinLogicResultData)


            ' Each row loses its received rent and note.
            For Each row As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow In transdata.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai

                With row
                    .SetUketoriChinshakuGakuNull()
                    .SetUketoriBikoNull()
                End With
            Next row

        End Sub

        ''' <summary>
        ''' For each payment row, this method nulls the rent amount and the note, in the same way as
        ''' the received-rent rows above.
        ''' </summary>
        Private Sub ClearHtsC06x05x05ShiharaiMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

            For Each row As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow In transdata.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai

                With row
                    .SetShiharaiChinshakuGakuNull()
                    .SetShiharaiBikoNull()

                End With
            Next row

        End Sub

#End Region

    End Class
End Namespace
