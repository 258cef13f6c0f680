' Rolls one B05-2 row forward so that the closing balances of the last period become the opening
' balances of this one. For the Hojin, Dofuken and Shichoson taxes, the two year-end columns are
' merged into the year-1 opening columns and split by sign into a Kampu total and a non-Kampu
' total. The year-2 opening columns are then filled from the period's interim (Chukan) and final
' (Kakutei) amounts. The Jigyo tax and the other items follow simpler copy rules. Each section
' reads its source columns before clearing them, so the order of steps inside a section must be
' kept. Year-2 periods come from Komon, and the Hojin year-2 amounts also depend on basic info and
' the first HtsB01 row.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025


    Partial Public Class HtsTransferHojinLogic

#Region "B05-2 入力"
        ''' <summary>
        ''' 法人税額を引き継ぐ
        ''' </summary>
        ''' <param name="transdata">データ保持クラス</param>
        ''' <remarks>
        ''' </remarks>
        Private Sub ClearHtsB05x02(ByVal transdata As HtsTransferHojinLogicResultData)

            ' An empty B05-2 table leaves every table untouched. Only the first row is processed
            ' below, so any further rows are not read.
            If transdata.HtsB05x02Data.M_HtsB05x02.Count = 0 Then
                Exit Sub
            End If

            ' The two flags are reused in turn by the Hojin, Dofuken, Shichoson and Jigyo
            ' sections, and the two accumulators by the first three. Each section assigns them
            ' again before reading them, so a section can be moved only together with its own
            ' assignments.
            Dim minouZei1IsZero As Boolean
            Dim minouZei2IsZero As Boolean
            Dim kishuZeiKampu As Decimal
            Dim kishuZei As Decimal

            ' b05x02Row is the row held in the table, so every assignment and Set...Null call
            ' below changes transdata itself rather than a copy.
            Dim b05x02Row = transdata.HtsB05x02Data.M_HtsB05x02(0)
            ' Only the B05-2 count is checked above, so HtsB01 must also hold at least one row or
            ' this index fails. b01Row is read only in the Hojin year-2 branch where
            ' HojinKakuteiToukiHasseiZeiKampu is zero and HojinKakuteiToukiHasseiZeiKbn is False.
            Dim b01Row = transdata.HtsB01Data.M_HtsB01(0)

#Region "Key"
            ' 連結事業年度(1年目)なし
            minouZei1IsZero = (b05x02Row.Hojin1KimatsuMinouZeiKampu = 0 _
                    AndAlso b05x02Row.Hojin1KimatsuMinouZei = 0)
            ' 連結事業年度(2年目)なし
            minouZei2IsZero = (b05x02Row.Hojin2KimatsuMinouZeiKampu = 0 _
                    AndAlso b05x02Row.Hojin2KimatsuMinouZei = 0)
            ' 事業年度
            If minouZei1IsZero AndAlso minouZei2IsZero Then
                ' Neither year had a closing Kampu or non-Kampu balance, so the merged year-1
                ' period gets no start date.
                b05x02Row.SetHojin1JigyoNendoFromNull()
            ElseIf minouZei1IsZero AndAlso Not minouZei2IsZero Then
                ' Only year 2 had a balance, so the merged year-1 period starts where year 2
                ' started. For example, year-1 amounts of 0 and 0 with a year-2 amount of 500 give
                ' year 1 the year-2 start.
                b05x02Row.NHojin1JigyoNendoFrom = b05x02Row.NHojin2JigyoNendoFrom
            ElseIf Not minouZei1IsZero AndAlso minouZei2IsZero Then
            ElseIf Not minouZei1IsZero AndAlso Not minouZei2IsZero Then
                ' With balances in both years, the year-1 start is kept as it is. This is the same
                ' outcome as the empty branch above, where only year 1 had a balance.
                b05x02Row.NHojin1JigyoNendoFrom = b05x02Row.NHojin1JigyoNendoFrom
            End If

            ' 連結事業年度(1年目)なし
            minouZei1IsZero = (b05x02Row.Hojin1KimatsuMinouZeiKampu = 0 _
                    AndAlso b05x02Row.Hojin1KimatsuMinouZei = 0)
            ' 連結事業年度(2年目)なし
            minouZei2IsZero = (b05x02Row.Hojin2KimatsuMinouZeiKampu = 0 _
                    AndAlso b05x02Row.Hojin2KimatsuMinouZei = 0)

            ' 事業年度変更印表示
            If minouZei1IsZero AndAlso minouZei2IsZero Then
                ' The end date follows the same four cases. Both empty nulls it. Year 1 empty
                ' takes the year-2 end. Only year 1 with a balance leaves it unchanged.
                b05x02Row.SetHojin1JigyoNendoToNull()
            ElseIf minouZei1IsZero AndAlso Not minouZei2IsZero Then
                ' Together with the start copied above, a period with only year-2 balances is
                ' moved whole into year 1.
                b05x02Row.NHojin1JigyoNendoTo = b05x02Row.NHojin2JigyoNendoTo
            ElseIf Not minouZei1IsZero AndAlso minouZei2IsZero Then
            ElseIf Not minouZei1IsZero AndAlso Not minouZei2IsZero Then
                ' When both years have balances, the merged period runs from the kept year-1 start
                ' to the year-2 end, so it spans both years.
                b05x02Row.NHojin1JigyoNendoTo = b05x02Row.NHojin2JigyoNendoTo
            End If
            ' Each of the four year-end amounts that is zero or negative goes into the Kampu
            ' total, whichever column it came from. Example: Hojin1 300, Hojin1 Kampu -50, Hojin2
            ' 0 and Hojin2 Kampu 200 pass this test through -50 and 0. The total is -50 + 0 = -50.
            If b05x02Row.Hojin1KimatsuMinouZei <= 0 _
                OrElse b05x02Row.Hojin1KimatsuMinouZeiKampu <= 0 _
                OrElse b05x02Row.Hojin2KimatsuMinouZei <= 0 _
                OrElse b05x02Row.Hojin2KimatsuMinouZeiKampu <= 0 Then
                ' A zero field passes the test but adds nothing. If the only non-positive fields
                ' are zero, the Kampu total is 0 rather than null; for example, all four at 0 give
                ' 0 here.
                kishuZeiKampu = 0
                If b05x02Row.Hojin1KimatsuMinouZei <= 0 Then
                    kishuZeiKampu += b05x02Row.Hojin1KimatsuMinouZei
                End If
                If b05x02Row.Hojin1KimatsuMinouZeiKampu <= 0 Then
                    kishuZeiKampu += b05x02Row.Hojin1KimatsuMinouZeiKampu
                End If
                If b05x02Row.Hojin2KimatsuMinouZei <= 0 Then
                    kishuZeiKampu += b05x02Row.Hojin2KimatsuMinouZei
                End If
                If b05x02Row.Hojin2KimatsuMinouZeiKampu <= 0 Then
                    kishuZeiKampu += b05x02Row.Hojin2KimatsuMinouZeiKampu
                End If
                b05x02Row.Hojin1KishuMinouZeiKampu = kishuZeiKampu
            Else
                ' Reached only when all four year-end amounts are strictly positive, so there is
                ' nothing to put on the Kampu side.
                b05x02Row.SetHojin1KishuMinouZeiKampuNull()
            End If
            ' This mirrors the Kampu split. Every strictly positive amount, including one held in
            ' a Kampu column, goes into the non-Kampu total. With the example above, 300 + 200
            ' gives 500.
            If 0 < b05x02Row.Hojin1KimatsuMinouZei _
                OrElse 0 < b05x02Row.Hojin1KimatsuMinouZeiKampu _
                OrElse 0 < b05x02Row.Hojin2KimatsuMinouZei _
                OrElse 0 < b05x02Row.Hojin2KimatsuMinouZeiKampu Then
                kishuZei = 0
                If 0 < b05x02Row.Hojin1KimatsuMinouZei Then
                    kishuZei += b05x02Row.Hojin1KimatsuMinouZei
                End If
                If 0 < b05x02Row.Hojin1KimatsuMinouZeiKampu Then
                    kishuZei += b05x02Row.Hojin1KimatsuMinouZeiKampu
                End If
                If 0 < b05x02Row.Hojin2KimatsuMinouZei Then
                    kishuZei += b05x02Row.Hojin2KimatsuMinouZei
                End If
                If 0 < b05x02Row.Hojin2KimatsuMinouZeiKampu Then
                    kishuZei += b05x02Row.Hojin2KimatsuMinouZeiKampu
                End If
                b05x02Row.Hojin1KishuMinouZei = kishuZei
            Else
                ' Reached only when all four year-end amounts are zero or negative. With all four
                ' at 0, the Kampu total is 0 and this total is null.
                b05x02Row.SetHojin1KishuMinouZeiNull()
            End If

            ' 税番列をクリア
            b05x02Row.SetHojin1JutoTorikuzushiNofuKampuNull()
            ' The year-1 movement and closing columns, including the two year-end amounts summed
            ' above, are cleared only after both opening totals are computed. Clearing them
            ' earlier would make the sums read cleared values.
            b05x02Row.SetHojin1JutoTorikuzushiNofuNull()
            b05x02Row.SetHojin1KaribaraiKeiriNofuKampuNull()
            b05x02Row.SetHojin1KaribaraiKeiriNofuNull()
            b05x02Row.SetHojin1SonkinKeiriNofuKampuNull()
            b05x02Row.SetHojin1SonkinKeiriNofuNull()
            b05x02Row.SetHojin1KimatsuMinouZeiKampuNull()
            b05x02Row.SetHojin1KimatsuMinouZeiNull()

#End Region

#Region "実効税率を乗じないケース"
            'No.444
            b05x02Row.Hojin2JigyoNendoFrom = Komon.FromJigyoNendo
            ' Year 2 takes the current period from Komon, replacing whatever period it held
            ' before.
            b05x02Row.Hojin2JigyoNendoTo = Komon.ToJigyoNendo

            ' These basic-info values come from the first HtsBasicInfo row. They are used only
            ' when HojinKakuteiToukiHasseiZeiKampu is zero and HojinKakuteiToukiHasseiZeiKbn is
            ' False. An entity qualifies there if hojinKbn equals HojinKbnFutsu or HojinKbnIryo,
            ' or equals HojinKbnKoeki with either Koeki flag True. Equals is called on hojinKbn
            ' and shinkokuKbn, so they must not be Nothing on that path.
            Dim hojinKbn As String = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
            Dim shinkokuKbn As String = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
            ' For a qualifying entity with shinkokuKbn "0" or "1", Hojin2KishuMinouZeiKampu is the
            ' negated sum of ChukanNofuGaku and ChihoKampuZei from b01Row.
            ' HojinChukanKimatsuMinouZei is added when it is zero or negative. Example: 1000 and
            ' 100 give -1100 with an interim amount of 50, and -1300 with an interim amount of
            ' -200. Any other shinkokuKbn nulls both year-2 opening amounts.
            Dim koekiKoekiShadan = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn
            ' For the same qualifying case, the non-Kampu amount is KakuteiHojinZei plus
            ' ChihoKakuteiHojinZei from b01Row. HojinChukanKimatsuMinouZei is added only when it
            ' is above zero. Example: 800 + 80 + 120 = 1000, or 880 when the interim amount is
            ' -30. The four Kampu branches and five non-Kampu branches together cover every
            ' combination, so each column is either set or nulled.
            Dim koekiIppanShadan = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn
            ' No.100起因
            If b05x02Row.HojinKakuteiToukiHasseiZeiKampu <> 0 Then
                ' A nonzero HojinKakuteiToukiHasseiZeiKampu takes precedence over the flag and
                ' entity checks. The two year-2 opening amounts are rebuilt from the interim and
                ' final year-end figures alone.
                Dim hojinKakuteiKimatsuMinouZeiKampu As Decimal = 0
                Dim hojinKakuteiKimatsuMinouZei As Decimal = 0

                ' The interim amount is split by sign. A negative amount goes to the Kampu side,
                ' and zero or positive goes to the non-Kampu side.
                If b05x02Row.HojinChukanKimatsuMinouZei < 0 Then
                    hojinKakuteiKimatsuMinouZeiKampu += b05x02Row.HojinChukanKimatsuMinouZei
                Else
                    hojinKakuteiKimatsuMinouZei += b05x02Row.HojinChukanKimatsuMinouZei
                End If

                ' The final Kampu amount counts only when negative, and the final non-Kampu amount
                ' only when zero or positive; values of the other sign are dropped. Example:
                ' interim -100, final Kampu -40 and final 500 give Kampu -140 and non-Kampu 500.
                ' If the final amount were -20, the non-Kampu side would be 0.
                If b05x02Row.HojinKakuteiKimatsuMinouZeiKampu < 0 Then
                    hojinKakuteiKimatsuMinouZeiKampu += b05x02Row.HojinKakuteiKimatsuMinouZeiKampu
                End If
                If 0 <= b05x02Row.HojinKakuteiKimatsuMinouZei Then
                    hojinKakuteiKimatsuMinouZei += b05x02Row.HojinKakuteiKimatsuMinouZei
                End If

                '再計算した「中間期確定地方法人税(控除)額」を加算したものを「確定法人税(控除)額」 に設定
                b05x02Row.Hojin2KishuMinouZeiKampu = hojinKakuteiKimatsuMinouZeiKampu
                '再計算した「中間期確定地方法人税(控除)額」を加算したものを「確定法人税(控除)額」 に設定
                b05x02Row.Hojin2KishuMinouZei = hojinKakuteiKimatsuMinouZei
            Else
                ' No.305起因
                If b05x02Row.HojinKakuteiToukiHasseiZeiKbn = True Then
                    ' This second case applies when HojinKakuteiToukiHasseiZeiKbn is True. The
                    ' final Kampu column is not read here. Instead, HojinKakuteiKimatsuMinouZei is
                    ' split by sign alongside the interim amount.
                    Dim hojinKakuteiKimatsuMinouZeiKampu As Decimal = 0 'Hojin2KishuMinouZeiKampu の値
                    Dim hojinKakuteiKimatsuMinouZei As Decimal = 0

                    If b05x02Row.HojinChukanKimatsuMinouZei < 0 Then
                        hojinKakuteiKimatsuMinouZeiKampu += b05x02Row.HojinChukanKimatsuMinouZei
                    Else
                        hojinKakuteiKimatsuMinouZei += b05x02Row.HojinChukanKimatsuMinouZei
                    End If

                    ' Example: interim 60 and final -90 give Kampu -90 and non-Kampu 60. A final
                    ' amount of exactly 0 adds 0 to the non-Kampu side.
                    If b05x02Row.HojinKakuteiKimatsuMinouZei < 0 Then
                        hojinKakuteiKimatsuMinouZeiKampu += b05x02Row.HojinKakuteiKimatsuMinouZei
                    Else
                        hojinKakuteiKimatsuMinouZei += b05x02Row.HojinKakuteiKimatsuMinouZei
                    End If
                    b05x02Row.Hojin2KishuMinouZeiKampu = hojinKakuteiKimatsuMinouZeiKampu ' No.243
                    b05x02Row.Hojin2KishuMinouZei = hojinKakuteiKimatsuMinouZei       ' No.243
                Else
                    '法人区分 = 0:普通法人　または 4:人格のない社団 
                    '法人区分 = 1:公益法人等　かつ　該当する区分 = 公益社団法人等/公益財団法人等 または 一般社団法人等の非営利型法人 のいづれかが True 
                    ' No.243
                    ' 申告区分 = 0:元 または 1:修正
                    If ((hojinKbn.Equals(HojinKbnFutsu) = True _
                          OrElse hojinKbn.Equals(HojinKbnIryo) = True _
                         ) _
                      OrElse (hojinKbn.Equals(HojinKbnKoeki) = True _
                         AndAlso (koekiKoekiShadan = True _
                            OrElse koekiIppanShadan = True _
                           ) _
                        )) _
                      AndAlso (shinkokuKbn.Equals("0") = True _
                        OrElse shinkokuKbn.Equals("1") = True) _
                      AndAlso 0 < b05x02Row.HojinChukanKimatsuMinouZei _
                    Then
                        ' No.100起因
                        b05x02Row.Hojin2KishuMinouZeiKampu = b01Row.ChukanNofuGaku * (-1) + b01Row.ChihoKampuZei * (-1)
                    ElseIf ((hojinKbn.Equals(HojinKbnFutsu) = True _
                         OrElse hojinKbn.Equals(HojinKbnIryo) = True _
                        ) _
                     OrElse (hojinKbn.Equals(HojinKbnKoeki) = True _
                         AndAlso (koekiKoekiShadan = True _
                            OrElse koekiIppanShadan = True _
                           ) _
                        )) _
                      AndAlso (shinkokuKbn.Equals("0") = True _
                        OrElse shinkokuKbn.Equals("1") = True) _
                      AndAlso b05x02Row.HojinChukanKimatsuMinouZei <= 0 _
                    Then
                        ' No.100起因
                        b05x02Row.Hojin2KishuMinouZeiKampu = (b01Row.ChukanNofuGaku * (-1) + b01Row.ChihoKampuZei * (-1)) + b05x02Row.HojinChukanKimatsuMinouZei
                    ElseIf ((hojinKbn.Equals(HojinKbnFutsu) = True _
                         OrElse hojinKbn.Equals(HojinKbnIryo) = True _
                         ) _
                     OrElse (hojinKbn.Equals(HojinKbnKoeki) = True _
                          AndAlso (koekiKoekiShadan = True _
                            OrElse koekiIppanShadan = True _
                            ) _
                         )) _
                      AndAlso Not (shinkokuKbn.Equals("0") = True _
                        OrElse shinkokuKbn.Equals("1") = True) _
                     Then
                        ' 申告区分 = 0:元 または 1:修正 以外
                        b05x02Row.SetHojin2KishuMinouZeiKampuNull()
                    ElseIf Not ((hojinKbn.Equals(HojinKbnFutsu) = True _
                         OrElse hojinKbn.Equals(HojinKbnIryo) = True _
                         ) _
                     OrElse (hojinKbn.Equals(HojinKbnKoeki) = True _
                          AndAlso (koekiKoekiShadan = True _
                            OrElse koekiIppanShadan = True _
                            ) _
                         )) _
                     Then
                        ' A non-qualifying entity always gets a null Hojin2KishuMinouZeiKampu. Its
                        ' Hojin2KishuMinouZei is set to KakuteiHojinZei + ChihoKakuteiHojinZei,
                        ' plus HojinChukanKimatsuMinouZei when that is above zero.
                        b05x02Row.SetHojin2KishuMinouZeiKampuNull()
                    End If

                    '法人区分 = 0:普通法人　または 4:人格のない社団 
                    '法人区分 = 1:公益法人等　かつ　該当する区分 = 公益社団法人等/公益財団法人等 または 一般社団法人等の非営利型法人 のいづれかが True 
                    ' No.243
                    ' 申告区分 = 0:元 または 1:修正
                    If ((hojinKbn.Equals(HojinKbnFutsu) = True _
                          OrElse hojinKbn.Equals(HojinKbnIryo) = True _
                         ) _
                     OrElse (hojinKbn.Equals(HojinKbnKoeki) = True _
                         AndAlso (koekiKoekiShadan = True _
                            OrElse koekiIppanShadan = True _
                           ) _
                        )) _
                      AndAlso (shinkokuKbn.Equals("0") = True _
                        OrElse shinkokuKbn.Equals("1") = True) _
                      AndAlso 0 < b05x02Row.HojinChukanKimatsuMinouZei _
                    Then
                        ' No.100起因
                        b05x02Row.Hojin2KishuMinouZei = b01Row.KakuteiHojinZei + b01Row.ChihoKakuteiHojinZei + b05x02Row.HojinChukanKimatsuMinouZei  ' No.243
                    ElseIf ((hojinKbn.Equals(HojinKbnFutsu) = True _
                           OrElse hojinKbn.Equals(HojinKbnIryo) = True _
                          ) _
                      OrElse (hojinKbn.Equals(HojinKbnKoeki) = True _
                          AndAlso (koekiKoekiShadan = True _
                             OrElse koekiIppanShadan = True _
                            ) _
                         )) _
                      AndAlso (shinkokuKbn.Equals("0") = True _
                        OrElse shinkokuKbn.Equals("1") = True) _
                      AndAlso b05x02Row.HojinChukanKimatsuMinouZei <= 0 _
                     Then
                        ' No.100起因
                        b05x02Row.Hojin2KishuMinouZei = b01Row.KakuteiHojinZei + b01Row.ChihoKakuteiHojinZei ' No.243
                    ElseIf ((hojinKbn.Equals(HojinKbnFutsu) = True _
                                  OrElse hojinKbn.Equals(HojinKbnIryo) = True _
                                 ) _
                             OrElse (hojinKbn.Equals(HojinKbnKoeki) = True _
                                AndAlso (koekiKoekiShadan = True _
                                   OrElse koekiIppanShadan = True _
                            ) _
                        )) _
                      AndAlso Not (shinkokuKbn.Equals("0") = True _
                        OrElse shinkokuKbn.Equals("1") = True) _
                    Then
                        ' 申告区分 = 0:元 または 1:修正 以外
                        b05x02Row.SetHojin2KishuMinouZeiNull()
                    ElseIf Not ((hojinKbn.Equals(HojinKbnFutsu) = True _
                          OrElse hojinKbn.Equals(HojinKbnIryo) = True _
                         ) _
                     OrElse (hojinKbn.Equals(HojinKbnKoeki) = True _
                         AndAlso (koekiKoekiShadan = True _
                            OrElse koekiIppanShadan = True _
                           ) _
                        )) _
                      AndAlso b05x02Row.HojinChukanKimatsuMinouZei <= 0 _
                    Then
                        ' No.100起因
                        b05x02Row.Hojin2KishuMinouZei = b01Row.KakuteiHojinZei + b01Row.ChihoKakuteiHojinZei ' No.243
                    Else
                        ' Every other combination is handled above, so only a non-qualifying
                        ' entity with HojinChukanKimatsuMinouZei above zero reaches this branch.
                        ' Example: 800 + 80 + 120 = 1000.
                        b05x02Row.Hojin2KishuMinouZei = b01Row.KakuteiHojinZei + b01Row.ChihoKakuteiHojinZei + b05x02Row.HojinChukanKimatsuMinouZei
                    End If
                End If
            End If
            ' The year-2 movement and closing columns are cleared after the opening amounts are
            ' set. None of the calculations above read them.
            b05x02Row.SetHojin2JutoTorikuzushiNofuKampuNull()
            b05x02Row.SetHojin2JutoTorikuzushiNofuNull()
            b05x02Row.SetHojin2KaribaraiKeiriNofuKampuNull()
            b05x02Row.SetHojin2KaribaraiKeiriNofuNull()
            b05x02Row.SetHojin2SonkinKeiriNofuKampuNull()
            b05x02Row.SetHojin2SonkinKeiriNofuNull()
            b05x02Row.SetHojin2KimatsuMinouZeiKampuNull()
            b05x02Row.SetHojin2KimatsuMinouZeiNull()

            ' No.100起因
            b05x02Row.SetHojinChukanToukiHasseiZeiNull()
            ' From here on, the interim and final columns read by the year-2 calculation are
            ' cleared or reset to False. This includes the Kampu amount and the Kbn flag that
            ' chose its branch, so this block must stay after that calculation.
            b05x02Row.HojinChukanToukiHasseiZeiKbn = False
            b05x02Row.SetHojinChukanToukiHasseiZeiHojinNull()
            b05x02Row.SetHojinChukanToukiHasseiZeiChihoHojinNull()
            b05x02Row.SetHojinChukanJutoTorikuzushiNofuNull()
            b05x02Row.SetHojinChukanKaribaraiKeiriNofuNull()
            b05x02Row.SetHojinChukanSonkinKeiriNofuNull()
            b05x02Row.SetHojinChukanKimatsuMinouZeiNull()

            ' Flag columns are reset to False while amount columns are set to null.
            b05x02Row.HojinKakuteiToukiHasseiZeiKampuKbn = False
            b05x02Row.SetHojinKakuteiToukiHasseiZeiHojinKampuNull()
            b05x02Row.SetHojinKakuteiToukiHasseiZeiChihoHojinKampuNull()
            b05x02Row.SetHojinKakuteiToukiHasseiZeiNull()
            b05x02Row.HojinKakuteiToukiHasseiZeiKbn = False

            b05x02Row.SetHojinKakuteiKimatsuMinouZeiNull()

            b05x02Row.SetHojinTotalKishuMinouZeiNull()
            b05x02Row.SetHojinTotalToukiHasseiZeiNull()
            b05x02Row.SetHojinTotalJutoTorikuzushiNofuNull()
            b05x02Row.SetHojinTotalKaribaraiKeiriNofuNull()
            b05x02Row.SetHojinTotalSonkinKeiriNofuNull()
            b05x02Row.SetHojinTotalKimatsuMinouZeiNull()

            ' No.100起因
            b05x02Row.SetHojinKakuteiToukiHasseiZeiKampuNull()
            b05x02Row.SetHojinKakuteiKimatsuMinouZeiKampuNull()
            ' These two flags are also returned to False, so the next period starts with them off.
            b05x02Row.HojinKakuteiKimatsuMinouZeiKampuKbn = False
            b05x02Row.HojinKakuteiKimatsuMinouZeiKbn = False

            ' 連結事業年度(1年目)なし
            If (b05x02Row.Dofuken1KimatsuMinouZeiKampu = 0 _
                     AndAlso b05x02Row.Dofuken1KimatsuMinouZei = 0) Then
                ' The Dofuken flags use the same test as the Hojin ones, written as If/Else. They
                ' overwrite the values left by the Hojin section.
                minouZei1IsZero = True
            Else
                minouZei1IsZero = False
            End If
            ' 連結事業年度(2年目)なし
            If (b05x02Row.Dofuken2KimatsuMinouZeiKampu = 0 _
                     AndAlso b05x02Row.Dofuken2KimatsuMinouZei = 0) Then
                minouZei2IsZero = True
            Else
                minouZei2IsZero = False
            End If

            ' 事業年度
            If minouZei1IsZero AndAlso minouZei2IsZero Then
                ' The Dofuken year-1 start follows the same four cases as the Hojin section. Both
                ' years empty gives null, year 1 empty takes year 2's start, and otherwise the
                ' year-1 start is kept.
                b05x02Row.SetDofuken1JigyoNendoFromNull()
            ElseIf minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NDofuken1JigyoNendoFrom = b05x02Row.NDofuken2JigyoNendoFrom
            ElseIf Not minouZei1IsZero AndAlso minouZei2IsZero Then
            ElseIf Not minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NDofuken1JigyoNendoFrom = b05x02Row.NDofuken1JigyoNendoFrom
            End If

            ' 事業年度
            ' 連結事業年度(1年目)なし
            If (b05x02Row.Dofuken1KimatsuMinouZeiKampu = 0 _
                     AndAlso b05x02Row.Dofuken1KimatsuMinouZei = 0) Then
                minouZei1IsZero = True
            Else
                minouZei1IsZero = False
            End If
            ' 連結事業年度(2年目)なし
            If (b05x02Row.Dofuken2KimatsuMinouZeiKampu = 0 _
                     AndAlso b05x02Row.Dofuken2KimatsuMinouZei = 0) Then
                minouZei2IsZero = True
            Else
                minouZei2IsZero = False
            End If

            ' 事業年度変更印表示
            If minouZei1IsZero AndAlso minouZei2IsZero Then
                b05x02Row.SetDofuken1JigyoNendoToNull()
            ElseIf minouZei1IsZero AndAlso Not minouZei2IsZero Then
                ' Only year 2 had a balance, so year 1 now covers year 2's whole period.
                b05x02Row.NDofuken1JigyoNendoTo = b05x02Row.NDofuken2JigyoNendoTo
            ElseIf Not minouZei1IsZero AndAlso minouZei2IsZero Then
            ElseIf Not minouZei1IsZero AndAlso Not minouZei2IsZero Then
                ' With balances in both years, the merged Dofuken period runs from the year-1
                ' start to the year-2 end.
                b05x02Row.NDofuken1JigyoNendoTo = b05x02Row.NDofuken2JigyoNendoTo
            End If
            ' This is the same sign split as for Hojin. Example: Dofuken1 0, Dofuken1 Kampu -20,
            ' Dofuken2 150 and Dofuken2 Kampu 0 give a Kampu total of 0 - 20 + 0 = -20.
            If b05x02Row.Dofuken1KimatsuMinouZei <= 0 _
                OrElse b05x02Row.Dofuken1KimatsuMinouZeiKampu <= 0 _
                OrElse b05x02Row.Dofuken2KimatsuMinouZei <= 0 _
                OrElse b05x02Row.Dofuken2KimatsuMinouZeiKampu <= 0 Then

                kishuZeiKampu = 0
                If b05x02Row.Dofuken1KimatsuMinouZei <= 0 Then
                    kishuZeiKampu += b05x02Row.Dofuken1KimatsuMinouZei
                End If
                If b05x02Row.Dofuken1KimatsuMinouZeiKampu <= 0 Then
                    kishuZeiKampu += b05x02Row.Dofuken1KimatsuMinouZeiKampu
                End If
                If b05x02Row.Dofuken2KimatsuMinouZei <= 0 Then
                    kishuZeiKampu += b05x02Row.Dofuken2KimatsuMinouZei
                End If
                If b05x02Row.Dofuken2KimatsuMinouZeiKampu <= 0 Then
                    kishuZeiKampu += b05x02Row.Dofuken2KimatsuMinouZeiKampu
                End If
                b05x02Row.Dofuken1KishuMinouZeiKampu = kishuZeiKampu
            Else
                b05x02Row.SetDofuken1KishuMinouZeiKampuNull()
            End If
            ' With the example above, only 150 is strictly positive, so the non-Kampu total is
            ' 150. If all four are zero or negative, this total is nulled instead.
            If 0 < b05x02Row.Dofuken1KimatsuMinouZei _
                OrElse 0 < b05x02Row.Dofuken1KimatsuMinouZeiKampu _
                OrElse 0 < b05x02Row.Dofuken2KimatsuMinouZei _
                OrElse 0 < b05x02Row.Dofuken2KimatsuMinouZeiKampu Then

                kishuZei = 0
                If 0 < b05x02Row.Dofuken1KimatsuMinouZei Then
                    kishuZei += b05x02Row.Dofuken1KimatsuMinouZei
                End If
                If 0 < b05x02Row.Dofuken1KimatsuMinouZeiKampu Then
                    kishuZei += b05x02Row.Dofuken1KimatsuMinouZeiKampu
                End If
                If 0 < b05x02Row.Dofuken2KimatsuMinouZei Then
                    kishuZei += b05x02Row.Dofuken2KimatsuMinouZei
                End If
                If 0 < b05x02Row.Dofuken2KimatsuMinouZeiKampu Then
                    kishuZei += b05x02Row.Dofuken2KimatsuMinouZeiKampu
                End If
                b05x02Row.Dofuken1KishuMinouZei = kishuZei
            Else
                b05x02Row.SetDofuken1KishuMinouZeiNull()
            End If


            ' 税番列をクリア
            b05x02Row.SetDofuken1JutoTorikuzushiNofuKampuNull()
            ' The year-1 Dofuken columns are cleared only after both opening totals have read
            ' them.
            b05x02Row.SetDofuken1JutoTorikuzushiNofuNull()
            b05x02Row.SetDofuken1KaribaraiKeiriNofuKampuNull()
            b05x02Row.SetDofuken1KaribaraiKeiriNofuNull()
            b05x02Row.SetDofuken1SonkinKeiriNofuKampuNull()
            b05x02Row.SetDofuken1SonkinKeiriNofuNull()
            b05x02Row.SetDofuken1KimatsuMinouZeiKampuNull()
            b05x02Row.SetDofuken1KimatsuMinouZeiNull()

            ' The Dofuken year-2 period is taken from Komon, the same as the Hojin year 2.
            b05x02Row.Dofuken2JigyoNendoFrom = Komon.FromJigyoNendo
            b05x02Row.Dofuken2JigyoNendoTo = Komon.ToJigyoNendo

            ' The interim amount joins the Kampu side when it is zero or negative. The final Kampu
            ' amount is taken as it is, without a sign check. The two conditions cover every
            ' value, so the column is always assigned. Example: interim -30 and final Kampu -10
            ' give -40, while interim 30 leaves it at -10.
            If 0 < b05x02Row.DofukenChukanKimatsuMinouZei Then
                b05x02Row.Dofuken2KishuMinouZeiKampu = b05x02Row.DofukenKakuteiKimatsuMinouKampuZei

            ElseIf b05x02Row.DofukenChukanKimatsuMinouZei <= 0 Then

                b05x02Row.Dofuken2KishuMinouZeiKampu = b05x02Row.DofukenKakuteiKimatsuMinouKampuZei + b05x02Row.DofukenChukanKimatsuMinouZei

            End If

            ' 地方税の金額が発生している場合は再計算も必要
            If 0 < b05x02Row.DofukenChukanKimatsuMinouZei Then
                ' A positive interim amount joins the non-Kampu side instead. Example: final 200
                ' and interim 30 give 230, and interim -30 leaves it at 200.
                b05x02Row.Dofuken2KishuMinouZei = b05x02Row.DofukenKakuteiKimatsuMinouNoufuZei + b05x02Row.DofukenChukanKimatsuMinouZei
            ElseIf b05x02Row.DofukenChukanKimatsuMinouZei <= 0 Then
                b05x02Row.Dofuken2KishuMinouZei = b05x02Row.DofukenKakuteiKimatsuMinouNoufuZei
            End If

            ' 税番列をクリア
            b05x02Row.SetDofuken2JutoTorikuzushiNofuKampuNull()
            ' The year-2 movement and closing columns are cleared after the opening amounts are
            ' set.
            b05x02Row.SetDofuken2JutoTorikuzushiNofuNull()
            b05x02Row.SetDofuken2KaribaraiKeiriNofuKampuNull()
            b05x02Row.SetDofuken2KaribaraiKeiriNofuNull()
            b05x02Row.SetDofuken2SonkinKeiriNofuKampuNull()
            b05x02Row.SetDofuken2SonkinKeiriNofuNull()
            b05x02Row.SetDofuken2KimatsuMinouZeiKampuNull()
            b05x02Row.SetDofuken2KimatsuMinouZeiNull()
            ' The interim and final Dofuken columns are cleared only after the two year-2 amounts
            ' above have read them.
            b05x02Row.SetDofukenChukanToukiHasseiZeiNull()
            b05x02Row.SetDofukenChukanJutoTorikuzushiNofuNull()
            b05x02Row.SetDofukenChukanKaribaraiKeiriNofuNull()
            b05x02Row.SetDofukenChukanSonkinKeiriNofuNull()
            b05x02Row.SetDofukenChukanKimatsuMinouZeiNull()
            b05x02Row.SetDofukenKakuteiToukiHasseiKampuZeiNull()
            b05x02Row.SetDofukenKakuteiToukiHasseiNoufuZeiNull()
            b05x02Row.SetDofukenKakuteiKimatsuMinouKampuZeiNull()
            b05x02Row.SetDofukenKakuteiKimatsuMinouNoufuZeiNull()

            ' 連結事業年度(1年目)なし
            If (b05x02Row.Shichoson1KimatsuMinouZeiKampu = 0 _
                     AndAlso b05x02Row.Shichoson1KimatsuMinouZei = 0) Then
                ' The Shichoson flags repeat the Dofuken test on the Shichoson columns and
                ' overwrite the previous values.
                minouZei1IsZero = True
            Else
                minouZei1IsZero = False
            End If
            ' 連結事業年度(2年目)なし
            If (b05x02Row.Shichoson2KimatsuMinouZeiKampu = 0 _
                     AndAlso b05x02Row.Shichoson2KimatsuMinouZei = 0) Then
                minouZei2IsZero = True
            Else
                minouZei2IsZero = False
            End If

            ' 事業年度
            If minouZei1IsZero AndAlso minouZei2IsZero Then
                ' As in the other sections, both years empty gives no start date, and year 1 empty
                ' takes year 2's start.
                b05x02Row.SetShichoson1JigyoNendoFromNull()
            ElseIf minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NShichoson1JigyoNendoFrom = b05x02Row.NShichoson2JigyoNendoFrom
            ElseIf Not minouZei1IsZero AndAlso minouZei2IsZero Then
            ElseIf Not minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NShichoson1JigyoNendoFrom = b05x02Row.NShichoson1JigyoNendoFrom
            End If

            ' 事業年度
            ' 連結事業年度(1年目)なし
            If (b05x02Row.Shichoson1KimatsuMinouZeiKampu = 0 _
                     AndAlso b05x02Row.Shichoson1KimatsuMinouZei = 0) Then
                minouZei1IsZero = True
            Else
                minouZei1IsZero = False
            End If
            ' 連結事業年度(2年目)なし
            If (b05x02Row.Shichoson2KimatsuMinouZeiKampu = 0 _
                     AndAlso b05x02Row.Shichoson2KimatsuMinouZei = 0) Then
                minouZei2IsZero = True
            Else
                minouZei2IsZero = False
            End If

            ' 事業年度変更印表示
            If minouZei1IsZero AndAlso minouZei2IsZero Then
                ' The end date follows the same four cases, so a period with balances in both
                ' years ends at the year-2 end.
                b05x02Row.SetShichoson1JigyoNendoToNull()
            ElseIf minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NShichoson1JigyoNendoTo = b05x02Row.NShichoson2JigyoNendoTo
            ElseIf Not minouZei1IsZero AndAlso minouZei2IsZero Then
            ElseIf Not minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NShichoson1JigyoNendoTo = b05x02Row.NShichoson2JigyoNendoTo
            End If
            ' This is the same sign split. Example: Shichoson1 40, Shichoson1 Kampu -5, Shichoson2
            ' -15 and Shichoson2 Kampu 0 give a Kampu total of -20.
            If b05x02Row.Shichoson1KimatsuMinouZei <= 0 _
                OrElse b05x02Row.Shichoson1KimatsuMinouZeiKampu <= 0 _
                OrElse b05x02Row.Shichoson2KimatsuMinouZei <= 0 _
                OrElse b05x02Row.Shichoson2KimatsuMinouZeiKampu <= 0 Then
                kishuZeiKampu = 0
                If b05x02Row.Shichoson1KimatsuMinouZei <= 0 Then
                    kishuZeiKampu += b05x02Row.Shichoson1KimatsuMinouZei
                End If
                If b05x02Row.Shichoson1KimatsuMinouZeiKampu <= 0 Then
                    kishuZeiKampu += b05x02Row.Shichoson1KimatsuMinouZeiKampu
                End If
                If b05x02Row.Shichoson2KimatsuMinouZei <= 0 Then
                    kishuZeiKampu += b05x02Row.Shichoson2KimatsuMinouZei
                End If
                If b05x02Row.Shichoson2KimatsuMinouZeiKampu <= 0 Then
                    kishuZeiKampu += b05x02Row.Shichoson2KimatsuMinouZeiKampu
                End If
                b05x02Row.Shichoson1KishuMinouZeiKampu = kishuZeiKampu
            Else
                b05x02Row.SetShichoson1KishuMinouZeiKampuNull()
            End If
            ' With the example above, only 40 is strictly positive, so the non-Kampu total is 40.
            If 0 < b05x02Row.Shichoson1KimatsuMinouZei _
                OrElse 0 < b05x02Row.Shichoson1KimatsuMinouZeiKampu _
                OrElse 0 < b05x02Row.Shichoson2KimatsuMinouZei _
                OrElse 0 < b05x02Row.Shichoson2KimatsuMinouZeiKampu Then

                kishuZei = 0
                If 0 < b05x02Row.Shichoson1KimatsuMinouZei Then
                    kishuZei += b05x02Row.Shichoson1KimatsuMinouZei
                End If
                If 0 < b05x02Row.Shichoson1KimatsuMinouZeiKampu Then
                    kishuZei += b05x02Row.Shichoson1KimatsuMinouZeiKampu
                End If
                If 0 < b05x02Row.Shichoson2KimatsuMinouZei Then
                    kishuZei += b05x02Row.Shichoson2KimatsuMinouZei
                End If
                If 0 < b05x02Row.Shichoson2KimatsuMinouZeiKampu Then
                    kishuZei += b05x02Row.Shichoson2KimatsuMinouZeiKampu
                End If
                b05x02Row.Shichoson1KishuMinouZei = kishuZei
            Else
                b05x02Row.SetShichoson1KishuMinouZeiNull()
            End If


            ' 税番列をクリア
            b05x02Row.SetShichoson1JutoTorikuzushiNofuKampuNull()
            ' The year-1 Shichoson columns are cleared only after both opening totals have read
            ' them.
            b05x02Row.SetShichoson1JutoTorikuzushiNofuNull()
            b05x02Row.SetShichoson1KaribaraiKeiriNofuKampuNull()
            b05x02Row.SetShichoson1KaribaraiKeiriNofuNull()
            b05x02Row.SetShichoson1SonkinKeiriNofuKampuNull()
            b05x02Row.SetShichoson1SonkinKeiriNofuNull()
            b05x02Row.SetShichoson1KimatsuMinouZeiKampuNull()
            b05x02Row.SetShichoson1KimatsuMinouZeiNull()

            ' The Shichoson year-2 period is taken from Komon.
            b05x02Row.Shichoson2JigyoNendoFrom = Komon.FromJigyoNendo
            b05x02Row.Shichoson2JigyoNendoTo = Komon.ToJigyoNendo

            ' The same rule as for Dofuken applies. A zero or negative interim amount is added to
            ' the final Kampu amount, and a positive one to the final non-Kampu amount. Example:
            ' final Kampu -8 with interim -2 gives -10.
            If 0 < b05x02Row.ShichosonChukanKimatsuMinouZei Then
                b05x02Row.Shichoson2KishuMinouZeiKampu = b05x02Row.ShichosonKakuteiKimatsuMinouKampuZei
            ElseIf b05x02Row.ShichosonChukanKimatsuMinouZei <= 0 Then
                b05x02Row.Shichoson2KishuMinouZeiKampu = b05x02Row.ShichosonKakuteiKimatsuMinouKampuZei + b05x02Row.ShichosonChukanKimatsuMinouZei
            End If

            ' 地方税の金額が発生している場合は再計算も必要
            If 0 < b05x02Row.ShichosonChukanKimatsuMinouZei Then
                ' Example: final 90 with interim 10 gives 90 + 10 = 100. The Kampu side keeps the
                ' final Kampu amount alone.
                b05x02Row.Shichoson2KishuMinouZei = b05x02Row.ShichosonKakuteiKimatsuMinouNoufuZei + b05x02Row.ShichosonChukanKimatsuMinouZei
            ElseIf b05x02Row.ShichosonChukanKimatsuMinouZei <= 0 Then
                b05x02Row.Shichoson2KishuMinouZei = b05x02Row.ShichosonKakuteiKimatsuMinouNoufuZei
            End If

            ' 税番列をクリア
            b05x02Row.SetShichoson2JutoTorikuzushiNofuKampuNull()
            ' The year-2, interim and final Shichoson columns are cleared after the year-2 opening
            ' amounts have read them.
            b05x02Row.SetShichoson2JutoTorikuzushiNofuNull()
            b05x02Row.SetShichoson2KaribaraiKeiriNofuKampuNull()
            b05x02Row.SetShichoson2KaribaraiKeiriNofuNull()
            b05x02Row.SetShichoson2SonkinKeiriNofuKampuNull()
            b05x02Row.SetShichoson2SonkinKeiriNofuNull()
            b05x02Row.SetShichoson2KimatsuMinouZeiKampuNull()
            b05x02Row.SetShichoson2KimatsuMinouZeiNull()
            b05x02Row.SetShichosonChukanToukiHasseiZeiNull()
            b05x02Row.SetShichosonChukanJutoTorikuzushiNofuNull()
            b05x02Row.SetShichosonChukanKaribaraiKeiriNofuNull()
            b05x02Row.SetShichosonChukanSonkinKeiriNofuNull()
            b05x02Row.SetShichosonChukanKimatsuMinouZeiNull()
            b05x02Row.SetShichosonKakuteiToukiHasseiKampuZeiNull()
            b05x02Row.SetShichosonKakuteiToukiHasseiNoufuZeiNull()
            b05x02Row.SetShichosonKakuteiKimatsuMinouKampuZeiNull()
            b05x02Row.SetShichosonKakuteiKimatsuMinouNoufuZeiNull()

            ' 連結事業年度(1年目)なし
            minouZei1IsZero = b05x02Row.Jigyo1KimatsuMinouZei = 0
            ' 連結事業年度(2年目)なし
            minouZei2IsZero = b05x02Row.Jigyo2KimatsuMinouZei = 0

            ' 事業年度
            If minouZei1IsZero AndAlso minouZei2IsZero Then
                ' Jigyo has a single year-end amount per year and no Kampu column, so each flag
                ' tests only that one amount against zero.
                b05x02Row.SetJigyo1JigyoNendoFromNull()
            ElseIf minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NJigyo1JigyoNendoFrom = b05x02Row.NJigyo2JigyoNendoFrom
            ElseIf Not minouZei1IsZero AndAlso minouZei2IsZero Then
            ElseIf Not minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NJigyo1JigyoNendoFrom = b05x02Row.NJigyo1JigyoNendoFrom
            End If

            ' 事業年度
            ' 連結事業年度(1年目)なし
            minouZei1IsZero = b05x02Row.Jigyo1KimatsuMinouZei = 0
            ' 連結事業年度(2年目)なし
            minouZei2IsZero = b05x02Row.Jigyo2KimatsuMinouZei = 0

            ' 事業年度変更印表示
            If minouZei1IsZero AndAlso minouZei2IsZero Then
                ' Both years empty gives no end date. When only year 1 is empty, or when both have
                ' balances, the end is taken from year 2.
                b05x02Row.SetJigyo1JigyoNendoToNull()
            ElseIf minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NJigyo1JigyoNendoTo = b05x02Row.NJigyo2JigyoNendoTo
            ElseIf Not minouZei1IsZero AndAlso minouZei2IsZero Then
            ElseIf Not minouZei1IsZero AndAlso Not minouZei2IsZero Then
                b05x02Row.NJigyo1JigyoNendoTo = b05x02Row.NJigyo2JigyoNendoTo
            End If

            ' No.132起因　逆変換するように修正
            b05x02Row.Jigyo1KishuMinouZei = b05x02Row.Jigyo1KimatsuMinouZei + b05x02Row.Jigyo2KimatsuMinouZei
            ' 税番列をクリア
            b05x02Row.SetJigyo1ToukiHasseiZeiNull()
            ' The year-1 opening Jigyo amount set just above is the plain sum of both year-end
            ' amounts, whatever their signs. For example, 100 and -30 give 70. It must be computed
            ' before Jigyo1KimatsuMinouZei is cleared here.
            b05x02Row.SetJigyo1JutoTorikuzushiNofuNull()
            b05x02Row.SetJigyo1KaribaraiKeiriNofuNull()
            b05x02Row.SetJigyo1SonkinKeiriNofuNull()
            b05x02Row.SetJigyo1KimatsuMinouZeiNull()

            ' The Jigyo year-2 period is taken from Komon, the same as for the other taxes.
            b05x02Row.Jigyo2JigyoNendoFrom = Komon.FromJigyoNendo
            b05x02Row.Jigyo2JigyoNendoTo = Komon.ToJigyoNendo

            ' No.53
            b05x02Row.NJigyo2KishuMinouZei = b05x02Row.NJigyoChukanKimatsuMinouZei
            ' The year-2 opening Jigyo amount set just above is taken from the interim year-end
            ' amount. The year-2 current-period amount is filled from the result of
            ' GetJigyo2ToukiHasseiZei on transdata.HtsC06Data, so HtsC06 data feeds this row.
            b05x02Row.Jigyo2ToukiHasseiZei = GetJigyo2ToukiHasseiZei(transdata.HtsC06Data)

            ' 税番列をクリア
            b05x02Row.SetJigyo2JutoTorikuzushiNofuNull()
            ' The interim Jigyo columns are cleared only after NJigyoChukanKimatsuMinouZei has
            ' been copied above.
            b05x02Row.SetJigyo2KaribaraiKeiriNofuNull()
            b05x02Row.SetJigyo2SonkinKeiriNofuNull()
            b05x02Row.SetJigyo2KimatsuMinouZeiNull()
            b05x02Row.SetJigyoChukanToukiHasseiZeiNull()
            b05x02Row.SetJigyoChukanJutoTorikuzushiNofuNull()
            b05x02Row.SetJigyoChukanKaribaraiKeiriNofuNull()
            b05x02Row.SetJigyoChukanSonkinKeiriNofuNull()
            b05x02Row.SetJigyoChukanKimatsuMinouZeiNull()

            ' No.64
            b05x02Row.NOtherSannyuRishiKishuGaku = b05x02Row.NOtherSannyuRishiKimatsuGaku
            ' 税番列をクリア
            b05x02Row.SetOtherSannyuRishiToukiGakuNull()
            ' Each other item follows one pattern: its closing amount becomes its opening amount,
            ' then its movement and closing columns are cleared. The copy must stay before the
            ' clearing of the closing column.
            b05x02Row.SetOtherSannyuRishiJutoGakuNull()
            b05x02Row.SetOtherSannyuRishiKaribaraiGakuNull()
            b05x02Row.SetOtherSannyuRishiSonkinGakuNull()
            b05x02Row.SetOtherSannyuRishiKimatsuGakuNull()

            ' The same copy-then-clear pattern applies to this item and to every item that
            ' follows.
            b05x02Row.NOtherSannyuEntaiKishuGaku = b05x02Row.NOtherSannyuEntaiKimatsuGaku
            b05x02Row.SetOtherSannyuEntaiToukiGakuNull()
            b05x02Row.SetOtherSannyuEntaiJutoGakuNull()
            b05x02Row.SetOtherSannyuEntaiKaribaraiGakuNull()
            b05x02Row.SetOtherSannyuEntaiSonkinGakuNull()
            b05x02Row.SetOtherSannyuEntaiKimatsuGakuNull()

            b05x02Row.NOtherSannyuZeimoku1KishuGaku = b05x02Row.NOtherSannyuZeimoku1KimatsuGaku
            b05x02Row.SetOtherSannyuZeimoku1ToukiGakuNull()
            b05x02Row.SetOtherSannyuZeimoku1JutoGakuNull()
            b05x02Row.SetOtherSannyuZeimoku1KaribaraiGakuNull()
            b05x02Row.SetOtherSannyuZeimoku1SonkinGakuNull()
            b05x02Row.SetOtherSannyuZeimoku1KimatsuGakuNull()

            b05x02Row.NOtherSannyuZeimoku2KishuGaku = b05x02Row.NOtherSannyuZeimoku2KimatsuGaku
            b05x02Row.SetOtherSannyuZeimoku2ToukiGakuNull()
            b05x02Row.SetOtherSannyuZeimoku2JutoGakuNull()
            b05x02Row.SetOtherSannyuZeimoku2KaribaraiGakuNull()
            b05x02Row.SetOtherSannyuZeimoku2SonkinGakuNull()
            b05x02Row.SetOtherSannyuZeimoku2KimatsuGakuNull()

            b05x02Row.NOtherFusannyuKasanKishuGaku = b05x02Row.NOtherFusannyuKasanKimatsuGaku
            b05x02Row.SetOtherFusannyuKasanToukiGakuNull()
            b05x02Row.SetOtherFusannyuKasanJutoGakuNull()
            b05x02Row.SetOtherFusannyuKasanKaribaraiGakuNull()
            b05x02Row.SetOtherFusannyuKasanSonkinGakuNull()
            b05x02Row.SetOtherFusannyuKasanKimatsuGakuNull()

            b05x02Row.NOtherFusannyuEntaiZeiKishuGaku = b05x02Row.NOtherFusannyuEntaiZeiKimatsuGaku
            b05x02Row.SetOtherFusannyuEntaiZeiToukiGakuNull()
            b05x02Row.SetOtherFusannyuEntaiZeiJutoGakuNull()
            b05x02Row.SetOtherFusannyuEntaiZeiKaribaraiGakuNull()
            b05x02Row.SetOtherFusannyuEntaiZeiSonkinGakuNull()
            b05x02Row.SetOtherFusannyuEntaiZeiKimatsuGakuNull()

            b05x02Row.NOtherFusannyuEntaiKinKishuGaku = b05x02Row.NOtherFusannyuEntaiKinKimatsuGaku
            b05x02Row.SetOtherFusannyuEntaiKinToukiGakuNull()
            b05x02Row.SetOtherFusannyuEntaiKinJutoGakuNull()
            b05x02Row.SetOtherFusannyuEntaiKinKaribaraiGakuNull()
            b05x02Row.SetOtherFusannyuEntaiKinSonkinGakuNull()
            b05x02Row.SetOtherFusannyuEntaiKinKimatsuGakuNull()

            b05x02Row.NOtherFusannyuKataiZeiKishuGaku = b05x02Row.NOtherFusannyuKataiZeiKimatsuGaku
            b05x02Row.SetOtherFusannyuKataiZeiToukiGakuNull()
            b05x02Row.SetOtherFusannyuKataiZeiJutoGakuNull()
            b05x02Row.SetOtherFusannyuKataiZeiKaribaraiGakuNull()
            b05x02Row.SetOtherFusannyuKataiZeiSonkinGakuNull()
            b05x02Row.SetOtherFusannyuKataiZeiKimatsuGakuNull()

            b05x02Row.NOtherFusannyuZeimoku1ZeiKishuGaku = b05x02Row.NOtherFusannyuZeimoku1ZeiKimatsuGaku
            b05x02Row.SetOtherFusannyuZeimoku1ZeiToukiGakuNull()
            b05x02Row.SetOtherFusannyuZeimoku1ZeiJutoGakuNull()
            b05x02Row.SetOtherFusannyuZeimoku1ZeiKaribaraiGakuNull()
            b05x02Row.SetOtherFusannyuZeimoku1ZeiSonkinGakuNull()
            b05x02Row.SetOtherFusannyuZeimoku1ZeiKimatsuGakuNull()

            b05x02Row.NOtherFusannyuZeimoku2ZeiKishuGaku = b05x02Row.NOtherFusannyuZeimoku2ZeiKimatsuGaku
            b05x02Row.SetOtherFusannyuZeimoku2ZeiToukiGakuNull()
            b05x02Row.SetOtherFusannyuZeimoku2ZeiJutoGakuNull()
            b05x02Row.SetOtherFusannyuZeimoku2ZeiKaribaraiGakuNull()
            b05x02Row.SetOtherFusannyuZeimoku2ZeiSonkinGakuNull()
            b05x02Row.SetOtherFusannyuZeimoku2ZeiKimatsuGakuNull()

            ' The opening allowance amount is copied from the closing amount, which is cleared at
            ' the end of this block, so the copy must stay first.
            b05x02Row.NKishuNozeiJutoKin = b05x02Row.NKimatsuNozeiJutoKin
            b05x02Row.SetKuriireNozeiJutoKinNull()
            b05x02Row.SetKuriireKamokuNameNull()
            b05x02Row.SetKuriireKamokuKinNull()
            b05x02Row.SetKuriireTotalNull()
            b05x02Row.SetTorikuzushiHojinZeiNull()
            ' Each Torikuzushi amount is nulled and its paired Kbn flag is set back to False.
            b05x02Row.TorikuzushiHojinZeiKbn = False
            b05x02Row.SetTorikuzushiJigyoZeiNull()
            b05x02Row.TorikuzushiJigyoZeiKbn = False
            b05x02Row.SetTorikuzushiOtherSonkinSannyuNull()
            b05x02Row.TorikuzushiOtherSonkinSannyuKbn = False
            b05x02Row.SetTorikuzushiOtherSonkinFusannyuNull()
            b05x02Row.TorikuzushiOtherSonkinFusannyuKbn = False
            b05x02Row.SetTorikuzushiOtherKamokuNull()
            b05x02Row.SetTorikuzushiOtherKinNull()
            b05x02Row.SetTorikuzushiOtherKaribaraiNull()
            b05x02Row.SetTorikuzushiTotalNull()
            ' Clearing the closing allowance amount comes last, after it was copied into the
            ' opening amount at the start of this block.
            b05x02Row.SetKimatsuNozeiJutoKinNull()
#End Region

        End Sub

#End Region

    End Class
End Namespace
