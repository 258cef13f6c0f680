' Fills the single summary row of table M_HtsB04 for the simplified calculation path by pulling
' amounts from other schedule tables in the same DataSet, then totalling them with the addition
' (Kasan) and subtraction (Genzan) detail rows. Calc1Kani first sets individual items, copying
' each Ryuho or Shagai amount into its matching Sogaku column. It then sums the Kasan and Genzan
' groups per column. Finally it derives the Kari totals as profit plus additions minus
' subtractions. CalcJiyo and the GetCalc1kaniKoban helpers are other members of this partial
' class, and the DataSet is updated in place and returned.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.DB.Sql
Imports Jalnorex.Pap05.Hts.Data2025.Utility

Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsB04CalcLogic
        Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

        ''' <summary>
        ''' 計算ロジック1（Kani）
        ''' </summary>
        Public Function Calc1Kani(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim dRow As DataRow

            ' Row 0 is the only row of M_HtsB04 read or written here, and every result below lands
            ' in it. A missing table makes ds.Tables return Nothing, and an empty one makes
            ' Rows(0) throw; the same holds for every other Rows(0) lookup in this method.
            dRow = ds.Tables("M_HtsB04").Rows(0)

            Dim iKasanCnt As Integer = 0 '加算行数
            Dim dtKasanMeisai As DataTable
            Dim dtGenzanMeisai As DataTable
            dtKasanMeisai = ds.Tables("M_HtsB04KasanMeisai") '加算明細書
            dtGenzanMeisai = ds.Tables("M_HtsB04GenzanMeisai") '減算明細書
            ' Row counts are taken once here and only decide whether the CalcJiyo branches further
            ' down run; the total loops iterate the live tables instead.
            Dim KasanMeisaiCount As Integer = dtKasanMeisai.Rows.Count '加算行数
            Dim GenzanMeisaiCount As Integer = dtGenzanMeisai.Rows.Count '減算行数

            Dim dec_02 As Decimal = 0   '寄附金の損金算入額 売上除く

            '2行目のかき集め一覧*********************
            '1行目社外総額
            dec_02 = GetCalc1kaniKoban2_2(ds)

            ' The helper result goes into the Ryuho column, and Sogaku is then read back from it,
            ' so both columns hold the same amount; this write-then-copy pattern repeats
            ' throughout the method.
            dRow("SonkinSannyuHojinZeiRyuho") = dec_02
            dRow("SonkinSannyuHojinZeiSogaku") = NullReplace.NDec(dRow("SonkinSannyuHojinZeiRyuho"))
            '1行目社外総額 付加税等
            Dim dec_03 As Decimal = 0 ''交際費等の損金算入額
            dec_03 = GetCalc1kaniKoban3_2(ds)
            dRow("SonkinSannyuDofukemminZeiRyuho") = dec_03
            dRow("SonkinSannyuDofukemminZeiSogaku") = NullReplace.NDec(dRow("SonkinSannyuDofukemminZeiRyuho"))
            '申告調整年分の繰入額【別表十三(一)】
            dRow("SonkinSannyuNozeiJutoKinRyuho") = NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("KuriireNozeiJutoKin"))
            dRow("SonkinSannyuNozeiJutoKinSogaku") = NullReplace.NDec(dRow("SonkinSannyuNozeiJutoKinRyuho"))

            '寄附金の損金不算入額（社外流出）
            dRow("SonkinSannyuFutaizeiShagaiKingaku") = GetCalc1kaniKoban5_3(ds)
            ' This item is carried in the Shagai column rather than Ryuho, so its Sogaku mirrors
            ' the Shagai amount; it later feeds KasanTotalSogaku and KasanTotalShagaiKingaku but
            ' not KasanTotalRyuho.
            dRow("SonkinSannyuFutaizeiSogaku") = NullReplace.NDec(dRow("SonkinSannyuFutaizeiShagaiKingaku"))

            '租税公課等の額
            '事業税
            Dim dec_06_01_01 As Decimal = 0
            ' Four columns of M_HtsB05x02 row 0 are summed into one figure; for example JigyoZei
            ' 300 + OtherSonkinSannyu 50 + OtherSonkinFusannyu 20 + OtherKin 10 gives 380, which
            ' becomes both NozeiJutoJigyoZeiRyuho and its Sogaku.
            dec_06_01_01 = Decimal.Add(dec_06_01_01, NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("TorikuzushiJigyoZei")))
            '事業税以外
            dec_06_01_01 = Decimal.Add(dec_06_01_01, NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("TorikuzushiOtherSonkinSannyu")))
            dec_06_01_01 = Decimal.Add(dec_06_01_01, NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("TorikuzushiOtherSonkinFusannyu")))
            dec_06_01_01 = Decimal.Add(dec_06_01_01, NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("TorikuzushiOtherKin")))

            dRow("NozeiJutoJigyoZeiRyuho") = dec_06_01_01
            dRow("NozeiJutoJigyoZeiSogaku") = NullReplace.NDec(dRow("NozeiJutoJigyoZeiRyuho"))

            'ADD START 2013/05/30 長期割賦保留額の計算要件（寄付金の計算）
            ' 旧リースは長期割賦と一体の為、別表16(1),(2),(4)の「長期割賦に係る契約の償却額」に含める
            If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcGskKbn")) = True Then  '所得計算書
                '別表１６（１）「差引のうち長期割賦に係る繰延[SashihikiShokyakuGakuChoka]」
                '計算した「【裏面】[3]損金算入限度額」を設定する
                '別表１６（２）「差引のうち長期割賦に係る繰延[SashihikiShokyakuGakuChoka]」
                '計算した「【裏面】[3]損金算入限度額」を設定する
                '別表１６（４）「差引のうち長期割賦に係る繰延[SashihikiShokyakuGakuChoka]」
                '計算した「【裏面】[3]損金算入限度額」を設定する
                dRow("ShokyakuChokagakuRyuho") = Decimal.Add( _
                          Decimal.Add( _
                            NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0)("SashihikiShokyakuGakuChoka")), _
                            NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0)("SashihikiShokyakuGakuChoka")) _
                          ), NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0)("SashihikiShokyakuGakuChoka")))
            End If
            'ADD-E 2013/05/30                

            'ADD START 2013/06/11 特定資産譲渡等損失額
            If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcGskKbn")) = True Then  '所得計算書
                'M.繰戻還付金を請求しない場合=所得金額計算明細書.特定資産譲渡損失の損金不算入額の合計
                dRow("TokininnyoGenkashokyakugakuRyuho") = _
                    Decimal.Add( _
                        Decimal.Add( _
                            Decimal.Add( _
                                Decimal.Add( _
                                    Decimal.Add( _
                                        NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0)("ChokaTokiNinyoFusokuGaku")), _
                                        NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0)("ChokaTokiNinyoTsumitateGaku")) _
                                    ), NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0)("ChokaTokiNinyoFusokuGaku")) _
                                ), NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0)("ChokaTokiNinyoTsumitateGaku")) _
                            ), NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0)("ChokaTokiNinyoFusokuGaku")) _
                        ), NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0)("ChokaTokiNinyoTsumitateGaku")) _
                    )
            End If
            'ADD-E 2013/06/11

            dRow("ShokyakuChokagakuSogaku") = NullReplace.NDec(dRow("ShokyakuChokagakuRyuho"))
            ' These Sogaku copies run whether or not ShotokuCalcGskKbn was set; when the flag is
            ' false, the two Ryuho columns are not recalculated above, so Sogaku takes whatever
            ' value they already held in the row. ShokyakuChokagaku feeds the addition totals,
            ' while TokininnyoGenkashokyakugaku feeds the subtraction totals.
            dRow("TokininnyoGenkashokyakugakuSogaku") = NullReplace.NDec(dRow("TokininnyoGenkashokyakugakuRyuho")) 'ADD 2013/06/11

            ' Only the Shagai column is filled from M_HtsB15 row 0 here; its Sogaku copy is made
            ' later, after the Kasan branches, and must exist before KasanTotalSogaku is summed.
            dRow("SonkinFusannyuKousaihiShagaiKingaku") = NullReplace.NDec(ds.Tables("M_HtsB15").Rows(0)("SonkinFusannyuGaku"))
            ' Read from M_HtsB08x01 row 0 into the Shagai column; this amount counts among the
            ' subtractions, both in GenzanTotalSogaku through its Sogaku copy and in
            ' GenzanTotalShagaiKingakuSotogaki.
            dRow("EkikinFusannyuUketorihaitoShagaiKingaku") = NullReplace.NDec(ds.Tables("M_HtsB08x01").Rows(0)("EkikinFusannyuGaku"))

            dRow("EkikinFusannyuUketorihaitoSogaku") = NullReplace.NDec(dRow("EkikinFusannyuUketorihaitoShagaiKingaku"))

            '加算2からの超えた行  
            If KasanMeisaiCount > 5 Then

                ' Runs only when there are more than five addition detail rows, so six rows enter
                ' this branch and five do not; the marker test below reads
                ' KasanJiyoTotalShagaiKingakuSotogaki right after this call returns.
                CalcJiyo(UserContext, ds)

                ' A positive amount sets the marker ※, while zero or a negative amount sets a
                ' full-width space, so the field is overwritten either way once the branch runs.
                If NullReplace.NDec(dRow("KasanJiyoTotalShagaiKingakuSotogaki")) > 0 Then
                    dRow("KasanJiyoTotalShagaiKbn") = "※"
                Else
                    dRow("KasanJiyoTotalShagaiKbn") = "　"
                End If

            End If

            '減算****************************

            If GenzanMeisaiCount > 5 Then

                ' Same rule for subtraction details: more than five GenzanMeisai rows trigger
                ' CalcJiyo, so it can run twice in these branches when both tables exceed five
                ' rows.
                CalcJiyo(UserContext, ds)

                If NullReplace.NDec(dRow("GenzanJiyoTotalShagaiKingakuSotogaki")) > 0 Then
                    dRow("GenzanJiyoTotalShagaiKbn") = "※"
                Else
                    dRow("GenzanJiyoTotalShagaiKbn") = "　"
                End If

            End If

            ' Retained profit is the Sogaku amount minus both outflow parts; for example 1,000 −
            ' 200 dividends − 50 other gives 750, which later starts KariTotalRyuho.
            dRow("TokiriekiRyuho") = Decimal.Subtract(Decimal.Subtract(NullReplace.NDec(dRow("TokiriekiSogaku")), NullReplace.NDec(dRow("TokiriekiShagaiHaito"))), NullReplace.NDec(dRow("TokiriekiShagaiOther")))

            ' Both Sogaku values must be set here, before KasanTotalSogaku below reads them.
            dRow("SonkinFusannyuYakuinKyuyoSogaku") = NullReplace.NDec(dRow("SonkinFusannyuYakuinKyuyoShagaiKingaku"))
            dRow("SonkinFusannyuKousaihiSogaku") = NullReplace.NDec(dRow("SonkinFusannyuKousaihiShagaiKingaku"))

            '加算合計（その他社内留保）総額
            Dim decKasanOtherSogaku As Decimal = 0
            ' Sums KasanMeisaiSogaku across every addition detail row; with no rows, the detail
            ' term stays 0.
            For Each KasanMeisairow As DataRow In ds.Tables("M_HtsB04KasanMeisai").Rows
                decKasanOtherSogaku = Decimal.Add(decKasanOtherSogaku, NullReplace.NDec(KasanMeisairow("KasanMeisaiSogaku"))) '総額所得金額（又は欠損金額）
            Next
            ' Total additions are seven summary-row Sogaku items plus the detail sum.
            ' TokininnyoGenkashokyakugakuSogaku and NozeiJutoJigyoZeiSogaku are not part of it
            ' because they are counted among the subtractions.
            dRow("KasanTotalSogaku") = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add( _
                                Decimal.Add(NullReplace.NDec(dRow("SonkinSannyuHojinZeiSogaku")) _
                                           , NullReplace.NDec(dRow("SonkinSannyuDofukemminZeiSogaku"))) _
                                                , NullReplace.NDec(dRow("SonkinSannyuNozeiJutoKinSogaku"))) _
                                                , NullReplace.NDec(dRow("SonkinSannyuFutaizeiSogaku"))) _
                                                , NullReplace.NDec(dRow("ShokyakuChokagakuSogaku"))) _
                                                , NullReplace.NDec(dRow("SonkinFusannyuYakuinKyuyoSogaku"))) _
                                                , NullReplace.NDec(dRow("SonkinFusannyuKousaihiSogaku"))) _
                                                , decKasanOtherSogaku)

            '加算合計（その他流出）留保
            Dim decKasanOtherRyuho As Decimal = 0
            For Each KasanMeisairow As DataRow In ds.Tables("M_HtsB04KasanMeisai").Rows
                decKasanOtherRyuho = Decimal.Add(decKasanOtherRyuho, NullReplace.NDec(KasanMeisairow("KasanMeisaiRyuho"))) '総額所得金額（又は欠損金額）
            Next
            ' Retained additions take only four summary items plus the detail Ryuho sum; items
            ' held only in outflow columns, such as SonkinSannyuFutaizei and the Kousaihi amount,
            ' are left out.
            dRow("KasanTotalRyuho") = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add( _
                                NullReplace.NDec(dRow("SonkinSannyuHojinZeiRyuho")) _
                                           , NullReplace.NDec(dRow("SonkinSannyuDofukemminZeiRyuho"))) _
                                                , NullReplace.NDec(dRow("SonkinSannyuNozeiJutoKinRyuho"))) _
                                                , NullReplace.NDec(dRow("ShokyakuChokagakuRyuho"))), _
                                                decKasanOtherRyuho)

            '加算合計（その他社外外書）総額
            Dim decKasanOtherShagaiSotogaki As Decimal = 0
            Dim decKasanOtherShagai As Decimal = 0
            ' Each addition detail's Shagai amount goes to the Sotogaki bucket when its ShagaiKbn
            ' contains ※ anywhere (IndexOf >= 0), and otherwise to the ordinary bucket; for
            ' example, a marked row of 40 and an unmarked row of 60 give 40 and 60.
            For Each KasanMeisairow As DataRow In ds.Tables("M_HtsB04KasanMeisai").Rows
                '外書なら
                If NullReplace.NStr(KasanMeisairow("KasanMeisaiShagaiKbn")).IndexOf("※") >= 0 Then
                    decKasanOtherShagaiSotogaki = Decimal.Add(decKasanOtherShagaiSotogaki, NullReplace.NDec(KasanMeisairow("KasanMeisaiShagaiKingaku")))
                Else
                    decKasanOtherShagai = Decimal.Add(decKasanOtherShagai, NullReplace.NDec(KasanMeisairow("KasanMeisaiShagaiKingaku")))
                End If
            Next
            dRow("KasanTotalShagaiKingakuSotogaki") = decKasanOtherShagaiSotogaki
            ' The ordinary outflow total adds the unmarked detail amounts to three summary items,
            ' whereas the Sotogaki total just above comes from marked detail rows alone.
            dRow("KasanTotalShagaiKingaku") = Decimal.Add(Decimal.Add(Decimal.Add( _
                                decKasanOtherShagai _
                                           , NullReplace.NDec(dRow("SonkinSannyuFutaizeiShagaiKingaku"))) _
                                                , NullReplace.NDec(dRow("SonkinFusannyuYakuinKyuyoShagaiKingaku"))) _
                                                , NullReplace.NDec(dRow("SonkinFusannyuKousaihiShagaiKingaku")))

            '政令に定めるものを除く
            dRow("EkikinFusannyuForeignSogaku") = NullReplace.NDec(dRow("EkikinFusannyuForeignShagaiKingaku"))
            ' These Sogaku copies must precede GenzanTotalSogaku, which reads all of them;
            ' HojinZeiChukanKampu mirrors its Ryuho column, while the other items mirror their
            ' Shagai columns.
            dRow("EkikinFusannyuJuzoSogaku") = NullReplace.NDec(dRow("EkikinFusannyuJuzoShagaiKingaku"))
            dRow("EkikinFusannyuTekikakuGenbutsuSogaku") = NullReplace.NDec(dRow("EkikinFusannyuTekikakuGenbutsuShagaiKingaku"))
            dRow("HojinZeiChukanKampuSogaku") = NullReplace.NDec(dRow("HojinZeiChukanKampuRyuho"))
            dRow("KurimodoshiKampuSogaku") = NullReplace.NDec(dRow("KurimodoshiKampuShagaiKingaku"))

            ' This call runs regardless of the detail counts, after the addition totals are fixed
            ' and before the subtraction totals are summed.
            CalcJiyo(UserContext, ds)

            '減算（その他社内留保） 
            Dim decGenzanOtherSogaku As Decimal = 0
            For Each GenzanMeisairow As DataRow In ds.Tables("M_HtsB04GenzanMeisai").Rows
                decGenzanOtherSogaku = Decimal.Add(decGenzanOtherSogaku, NullReplace.NDec(GenzanMeisairow("GenzanMeisaiSogaku"))) '総額所得金額（又は欠損金額）
            Next
            ' Total subtractions are eight summary-row Sogaku items plus the sum of
            ' GenzanMeisaiSogaku over every subtraction detail row.
            dRow("GenzanTotalSogaku") = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add( _
                                Decimal.Add(Decimal.Add(NullReplace.NDec(dRow("TokininnyoGenkashokyakugakuSogaku")) _
                                           , NullReplace.NDec(dRow("NozeiJutoJigyoZeiSogaku"))) _
                                                , NullReplace.NDec(dRow("EkikinFusannyuUketorihaitoSogaku"))) _
                                                , NullReplace.NDec(dRow("EkikinFusannyuForeignSogaku"))) _
                                                , NullReplace.NDec(dRow("EkikinFusannyuJuzoSogaku"))) _
                                                , NullReplace.NDec(dRow("EkikinFusannyuTekikakuGenbutsuSogaku"))) _
                                                , NullReplace.NDec(dRow("HojinZeiChukanKampuSogaku"))) _
                                                , NullReplace.NDec(dRow("KurimodoshiKampuSogaku"))) _
                                                , decGenzanOtherSogaku)


            '減算（その他留保）
            Dim decGenzanOtherRyuho As Decimal = 0
            For Each GenzanMeisairow As DataRow In ds.Tables("M_HtsB04GenzanMeisai").Rows
                decGenzanOtherRyuho = Decimal.Add(decGenzanOtherRyuho, NullReplace.NDec(GenzanMeisairow("GenzanMeisaiRyuho"))) '総額所得金額（又は欠損金額）
            Next
            ' Retained subtractions use three summary Ryuho items plus the detail Ryuho sum.
            dRow("GenzanTotalRyuho") = Decimal.Add(Decimal.Add(Decimal.Add( _
                                NullReplace.NDec(dRow("TokininnyoGenkashokyakugakuRyuho")) _
                                           , NullReplace.NDec(dRow("NozeiJutoJigyoZeiRyuho"))) _
                                                , NullReplace.NDec(dRow("HojinZeiChukanKampuRyuho"))) _
                                                , decGenzanOtherRyuho)

            '減算（その他社外外書） 
            Dim decGenzanOtherShagaiSotogaki As Decimal = 0
            Dim decGenzanOtherShagai As Decimal = 0
            ' Applies the same ※ split as for additions, this time using GenzanMeisaiShagaiKbn.
            For Each GenzanMeisairow As DataRow In ds.Tables("M_HtsB04GenzanMeisai").Rows
                '外書なら
                If NullReplace.NStr(GenzanMeisairow("GenzanMeisaiShagaiKbn")).IndexOf("※") >= 0 Then
                    decGenzanOtherShagaiSotogaki = Decimal.Add(decGenzanOtherShagaiSotogaki, NullReplace.NDec(GenzanMeisairow("GenzanMeisaiShagaiKingaku")))
                Else
                    decGenzanOtherShagai = Decimal.Add(decGenzanOtherShagai, NullReplace.NDec(GenzanMeisairow("GenzanMeisaiShagaiKingaku")))
                End If
            Next
            ' Marked subtraction outflows are combined with the five Shagai items set earlier, so
            ' those dividend and refund amounts count as outside entries; unmarked detail amounts
            ' alone make up GenzanTotalShagaiKingaku.
            dRow("GenzanTotalShagaiKingakuSotogaki") = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add( _
                                decGenzanOtherShagaiSotogaki, NullReplace.NDec(dRow("EkikinFusannyuUketorihaitoShagaiKingaku"))) _
                                                , NullReplace.NDec(dRow("EkikinFusannyuForeignShagaiKingaku"))) _
                                                , NullReplace.NDec(dRow("EkikinFusannyuJuzoShagaiKingaku"))) _
                                                , NullReplace.NDec(dRow("EkikinFusannyuTekikakuGenbutsuShagaiKingaku"))), _
                                                NullReplace.NDec(dRow("KurimodoshiKampuShagaiKingaku")))
            dRow("GenzanTotalShagaiKingaku") = decGenzanOtherShagai


            '仮計 （又は 差引計）  
            dRow("KariTotalSogaku") = Decimal.Subtract(Decimal.Add(NullReplace.NDec(dRow("TokiriekiSogaku")), NullReplace.NDec(dRow("KasanTotalSogaku"))) _
                                            , NullReplace.NDec(dRow("GenzanTotalSogaku")))
            ' Each Kari total is profit plus additions minus subtractions for its column; for
            ' example, Sogaku 1,000 + 300 − 100 = 1,200. The Ryuho version starts from
            ' TokiriekiRyuho computed earlier.
            dRow("KariTotalRyuho") = Decimal.Subtract(Decimal.Add(NullReplace.NDec(dRow("TokiriekiRyuho")), NullReplace.NDec(dRow("KasanTotalRyuho"))) _
                                             , NullReplace.NDec(dRow("GenzanTotalRyuho")))
            ' The outside-entry column has no profit term: Kasan Sotogaki minus Genzan Sotogaki,
            ' for example 40 − 25 = 15, and the result can be negative.
            dRow("KariTotalShagaiKingakuSotogaki") = Decimal.Subtract(NullReplace.NDec(dRow("KasanTotalShagaiKingakuSotogaki")) _
                                               , NullReplace.NDec(dRow("GenzanTotalShagaiKingakuSotogaki")))
            ' The outflow total starts from both profit outflow parts, adds the addition outflows
            ' and subtracts the subtraction outflows; for example 200 + 50 + 60 − 30 = 280.
            dRow("KariTotalShagaiKingaku") = Decimal.Subtract(Decimal.Add(Decimal.Add(NullReplace.NDec(dRow("TokiriekiShagaiHaito")), NullReplace.NDec(dRow("TokiriekiShagaiOther"))), NullReplace.NDec(dRow("KasanTotalShagaiKingaku"))) _
                                               , NullReplace.NDec(dRow("GenzanTotalShagaiKingaku")))

            'ADD START 2013/08/02 再編成関連　沖縄及び国際戦略特区内の国際戦略特区支援事業を行う指定法人に対して寄附した金額【同上】[Row83]-[Col（3）]-[行番号7]
            dRow("OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku") = Decimal.Zero   '寄附金の額の総額
            ' These fields are reset to zero unconditionally after every total is computed, so any
            ' earlier value in them is discarded and none of them feeds the totals above; the same
            ' holds for each reset through the end of the method.
            dRow("OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku") = Decimal.Zero '損金不算入額（流出科目）
            'ADD END 2013/08/02 再編成関連

            'ADD START 2016/04/01 災害損失金額　対象災害宣言国・地域等に対して贈与をした寄附金額【別表四】-[Col（3）]-[行番号7]
            dRow("TaigaisenpakuSonkinEkikinSogaku") = 0   '寄附金の額の総額
            ' The plain 0 and Decimal.Zero used across these resets both leave the column holding
            ' zero.
            dRow("TaigaisenpakuSonkinEkikinShagaiKingaku") = 0 '損金不算入額（流出科目）
            'ADD END 2016/04/01 災害損失金額

            'ADD START 2013/08/02 再編成関連
            '一　その買入れの対価の額が当該買入れの時における価格に比し低いときの当該価格と当該対価の額との差額
            dRow("EkikinsannyuKeiyakuHaitoSogaku") = Decimal.Zero 'value="合計（1）＋（2）＋（3）"    
            ' The commented formula here describes a sum of three parts, but the field is only
            ' zeroed by this method.
            dRow("EkikinsannyuKeiyakuHaitoRyuho") = Decimal.Zero
            'ADD END 2013/08/02 再編成関連

            'ADD START 2013/11/18 特定目的信託関連
            '特定目的信託の信託財産から分配を受ける内国法人に対する所得金額[Row135][Col(2)],[Col(3)],[Col(4)]
            dRow("TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku") = 0
            dRow("TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho") = Decimal.Zero
            ' All three columns of this item, Sogaku, Ryuho and Shagai, are cleared together.
            dRow("TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku") = 0
            'ADD END 2013/11/18 特定目的信託関連

            'ADD START 2014/05/01 データ項目整理
            '農業経営基盤強化準備金及び中小企業事業再編成（返済手数料負担金）
            dRow("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku") = Decimal.Zero
            ' Sogaku and Ryuho are cleared as a pair; this item has no Shagai column touched here.
            dRow("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho") = Decimal.Zero

            '関西国際空港株式会社及び中部国際空港株式会社に対する出資の額の減少に係る損失準備金

            'Required 2014/05/07 消費税会計対応 追加項目 START
            dRow("KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku") = Decimal.Zero
            ' Cleared like the entries above; nothing earlier in this method writes these two
            ' columns.
            dRow("KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho") = Decimal.Zero
            'Required 2014/05/07 消費税会計対応 追加項目 END

            dRow("SpecialKanjokuriireSonkinSannyugakuSogaku") = Decimal.Zero
            dRow("SpecialKanjokuriireSonkinSannyugakuRyuho") = Decimal.Zero
            ' This item's Shagai column is cleared as well as its Sogaku and Ryuho columns.
            dRow("SpecialKanjokuriireSonkinSannyugakuShagaiKingaku") = Decimal.Zero
            'ADD END 2014/05/01 

            'ADD START 2014/05/16 消費税会計対応 過年度修正対応 (追加のため、上記フィールド集計には様子見で影響なしとする)
            dRow("PatentJotoSpecialKojoSogaku") = Decimal.Zero
            ' These are the last resets before the same DataSet instance is returned to the caller
            ' with all of the above written into M_HtsB04 row 0.
            dRow("PatentJotoSpecialKojoShagaiKingaku") = Decimal.Zero
            'ADD END 2014/05/16 消費税会計対応 過年度修正対応 (追加のため、上記フィールド集計には様子見で影響なしとする)

            Return ds

        End Function

    End Class

End Namespace
