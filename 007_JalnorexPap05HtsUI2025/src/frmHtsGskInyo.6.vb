' Copies rows from two source data sets into the form's ShinkokushoInputData tables, replacing
' what those target tables held. GskData_B16x6x2021Inyo reads Gsk16x6x2021Data and, depending on
' the Kinto and Ichiji option buttons, rebuilds the Kinto and Ichiji detail tables of HtsB16x06.
' It then pads the shorter of those two tables so both have the same row count, and writes two
' running totals into the single HtsB16x06 header row. GskData_B16x7Inyo reads Gsk16x7x19Data,
' turning its first row into the HtsB16x07 header and every later row into a detail row. Both
' methods stamp each new row with UserContext.JimushoID and the client's NaibuID, and number
' detail rows from 0 upward in source order.
#Region "Imports"

Imports System.Text
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

Partial Public Class frmHtsGskInyo
    Inherits Framework.UI.FormBase

#Region "メンバー変数定義"

#End Region

#Region "GSK16x6データから入力"

    ''' <summary>
    ''' GSK16x6データから入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GskData_B16x6x2021Inyo()

        '2025経産屋外様式対応-------------------------------------------------------
        If optKurinobeKintoInyoKbn0.Checked AndAlso optKurinobeIchijiInyoKbn0.Checked Then
            ' When both options are on their "0" choice the method returns here and leaves every
            ' target table, including the header, as it was.
            Exit Sub
        End If
        '-------------------------------------------------------

        Dim KintoMeisaiId As Integer = 0
        ' These are the next MeisaiID values for the two detail tables. Each starts at 0 and rises
        ' by one per appended row. Because a table only receives rows after it has been cleared,
        ' the IDs of an imported table run 0 to n-1.
        Dim IchijiMeisaiId As Integer = 0
        ' These running sums over the imported Kinto rows are written to the header after the
        ' loop. They stay 0 when the Kinto option is off or no row carries the value, and that 0
        ' still overwrites the header totals.
        Dim ShokyakuChokaGaku As Decimal = 0
        Dim TokiKurikoshiGaku As Decimal = 0

        '手入力に現在の内容に加える
        '手入力をクリア -----------------------------------------------------
        '2025経産屋外様式対応-------------------------------------------------------
        If optKurinobeKintoInyoKbn1.Checked Then
            ' Each detail table is cleared only when its own option is "1". Clearing comes before
            ' the empty-source check below, so choosing "1" with no source rows leaves the table
            ' empty rather than keeping earlier entries.
            ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Clear()
        End If

        If optKurinobeIchijiInyoKbn1.Checked Then
            ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Clear()
        End If
        '--------------------------------------------------------------------

        If Gsk16x6x2021Data.C_Gsk16x6x2021.Count = 0 Then
            ' An empty source stops here, after the detail clears but before the header clear
            ' below, so the existing header row and its totals survive.
            Exit Sub
        End If

        '２枚目データ全クリア
        ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Clear()

        ' No is the loop's start index, and the loop visits every source row. One source row can
        ' feed both a Kinto row and an Ichiji row, because the two sections below are tested
        ' independently.
        Dim No As Integer = 0

        Dim HeaderRow As HtsB16x06Data.M_HtsB16x06Row
        Dim IchijiRow As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow
        ' These row variables are reused across iterations. Each NewM_...Row call yields a new row
        ' that joins its table only through the matching Add call.
        Dim KintoRow As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow

        '記入データから手入力に入力
        For i As Integer = No To Gsk16x6x2021Data.C_Gsk16x6x2021.Count - 1

            '2025経産屋外様式対応-------------------------------------------------------
            If optKurinobeKintoInyoKbn1.Checked AndAlso Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsZeihoMeisaiTypeKbnNull Then
                '--------------------------------------------------------------------

                Select Case Gsk16x6x2021Data.C_Gsk16x6x2021(i).ZeihoMeisaiTypeKbn
                    '税法区分１：

                    Case "0" '控除額の計算書
                        ' Type "0" builds one Kinto detail row. Fields whose source column is null
                        ' are simply not assigned on the new row.
                        KintoRow = ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow

                        KintoRow.JimushoID = UserContext.JimushoID
                        KintoRow.NaibuID = UserContext.Komonsaki.NaibuID
                        ' MeisaiID takes the counter before it is incremented after Add, so the
                        ' first Kinto row gets 0 and the second gets 1.
                        KintoRow.MeisaiID = KintoMeisaiId

                        '手入力項目--------------------------------------------------------------------------------------------------------------------
                        'チェック区分
                        KintoRow.InputMethodKbn = CBool(Gsk16x6x2021Data.C_Gsk16x6x2021(i).InputMethodKbn)
                        '端数区分
                        KintoRow.RoundKbn = "0"

                        '屋外取得資産区分
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsKurinobeShisanNameNull Then
                            ' Names of 15 or more Shift_JIS bytes go through Strings.MidB with
                            ' start 1 and length 14. For example, ten full-width characters count
                            ' 20 bytes and are cut, while seven full-width characters count 14
                            ' bytes and are kept whole.
                            If Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x6x2021Data.C_Gsk16x6x2021(i).KurinobeShisanName) >= 15 Then
                                KintoRow.ShisanShurui = Framework.Library.Strings.MidB(Gsk16x6x2021Data.C_Gsk16x6x2021(i).KurinobeShisanName, 1, 14)
                            Else
                                KintoRow.ShisanShurui = Gsk16x6x2021Data.C_Gsk16x6x2021(i).KurinobeShisanName
                            End If
                        End If
                        '償却資産の取得年月
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsShishutsuDateNull Then
                            KintoRow.ShishutsuGengo = Gsk16x6x2021Data.C_Gsk16x6x2021(i).ShishutsuDate
                        End If
                        '屋内作業場の取得価額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsKintoShishutsuKingakuNull Then
                            KintoRow.ShishutsuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).KintoShishutsuKingaku
                        End If
                        '既償却月数
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsShokyakuTsukisuNull Then
                            ' CInt converts the source month counts; a value that is not
                            ' convertible or is out of Integer range raises an exception and ends
                            ' the import partway through.
                            KintoRow.ShokyakuTsuki = CInt(Gsk16x6x2021Data.C_Gsk16x6x2021(i).ShokyakuTsukisu)
                        End If
                        '着工年月償却月数
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsToukiShokyakuTsukisuNull Then
                            KintoRow.TokiTsuki = CInt(Gsk16x6x2021Data.C_Gsk16x6x2021(i).ToukiShokyakuTsukisu)
                        End If

                        '当期分償却限度計算
                        KintoRow.TokiShokyakuLimitKbn = True

                        '当期分償却限度額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsKintoToukiShokyakuLimitGakuNull Then
                            ' The limit flag just above is set True on every imported row, whether
                            ' or not this amount is present.
                            KintoRow.TokiShokyakuLimit = Gsk16x6x2021Data.C_Gsk16x6x2021(i).KintoToukiShokyakuLimitGaku
                        End If

                        '2025様式追加対応--------------------------------------------------------------------------------------
                        '区分番号
                        If KubunNumberInyo = True Then
                            ' KubunNumber and KubunNumberSub are copied only while the
                            ' KubunNumberInyo flag is True. TekiyoJo, TekiyoJo2 and TekiyoKo below
                            ' are copied regardless of that flag.
                            If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsKubunNumberNull Then
                                KintoRow.KubunNumber = Gsk16x6x2021Data.C_Gsk16x6x2021(i).KubunNumber
                            End If

                            '小区分番号
                            If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsKubunNumberSubNull Then
                                KintoRow.KubunNumberSub = Gsk16x6x2021Data.C_Gsk16x6x2021(i).KubunNumberSub
                            End If
                        End If

                        '適用条文
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsTekiyoJoNull Then
                            KintoRow.TekiyoJo = Gsk16x6x2021Data.C_Gsk16x6x2021(i).TekiyoJo
                        End If
                        '適用条文２
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsTekiyoJo2Null Then
                            KintoRow.TekiyoJo2 = Gsk16x6x2021Data.C_Gsk16x6x2021(i).TekiyoJo2
                        End If
                        '適用項
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsTekiyoKoNull Then
                            KintoRow.TekiyoKo = Gsk16x6x2021Data.C_Gsk16x6x2021(i).TekiyoKo
                        End If
                        '2025様式追加対応--------------------------------------------------------------------------------------

                        '適用条文による普通償却率（定額法）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsTekiyoJoKoShokyakuRitsuBunshiNull _
                            AndAlso Gsk16x6x2021Data.C_Gsk16x6x2021(i).TekiyoJoKoShokyakuRitsuBumbo <> 0D Then
                            ' The rate is numerator divided by denominator, scaled by 100 and
                            ' rounded down to a whole number. For example, 1/3 gives 0.333…, then
                            ' 33.33, then 33, and 1/20 gives 5. The guard skips rows whose
                            ' denominator is 0, so the division is never attempted then.
                            KintoRow.TekiyoJoKoShokyakuRitsu = NullReplace.NInt(Framework.Library.Math.RoundDown(NullReplace.NDec(Gsk16x6x2021Data.C_Gsk16x6x2021(i).TekiyoJoKoShokyakuRitsuBunshi / Gsk16x6x2021Data.C_Gsk16x6x2021(i).TekiyoJoKoShokyakuRitsuBumbo) * 100, 0))
                        End If

                        '本年分の減価償却費の額（割増特例）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsSpecialShokyakuLimitGakuNull Then
                            KintoRow.SpecialShokyakuLimitGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).SpecialShokyakuLimitGaku
                        End If
                        '本年分の減価償却費の額（割増特例対象外）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsSpecialShokyakuLimitGakuSotoNull Then
                            KintoRow.SpecialShokyakuLimitGakuSoto = Gsk16x6x2021Data.C_Gsk16x6x2021(i).SpecialShokyakuLimitGakuSoto
                        End If
                        '前期からの繰越不足額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsZenkiKurikoshiFusokuGakuNull Then
                            ' Like every amount in this block, it is copied as given and not
                            ' recomputed from the other fields.
                            KintoRow.ZenkiKurikoshiFusokuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).ZenkiKurikoshiFusokuGaku
                        End If
                        '着工年月の償却限度額計
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsTokiShokyakuLimitGakuTotalNull Then
                            KintoRow.TokiShokyakuLimitGakuTotal = Gsk16x6x2021Data.C_Gsk16x6x2021(i).TokiShokyakuLimitGakuTotal
                        End If

                        '当期分償却額計算
                        KintoRow.TokiShokyakuGakuKbn = True

                        '当期分償却額の額（住宅借入金等を有する場合の特別控除）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsKintoToukiShokyakuGakuNull Then
                            ' As with the limit flag, TokiShokyakuGakuKbn is set True for every
                            ' row before this amount is copied.
                            KintoRow.TokiShokyakuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).KintoToukiShokyakuGaku
                        End If
                        '差引償却額のうち支払不足額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsSaShihikiShokyakuFusokuGakuNull Then
                            KintoRow.ShokyakuFusokuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).SaShihikiShokyakuFusokuGaku
                        End If
                        '差引償却額のうち調整額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsSaShihikiShokyakuChokaGakuNull Then
                            ' Only non-null values add to the total. With two rows holding 1000
                            ' and 2500 and a third null, the header later receives 3500.
                            KintoRow.ShokyakuChokaGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).SaShihikiShokyakuChokaGaku
                            '本年分の償却超過額計
                            ShokyakuChokaGaku += KintoRow.ShokyakuChokaGaku
                        End If
                        '前期からの繰越額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsZenkiKurikosiGakuNull Then
                            KintoRow.ZenkiKurikoshiGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).ZenkiKurikosiGaku
                        End If
                        '前期からの繰越額（住宅借入金等を有する場合の特別控除の控除対象となった額）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsZenkiKurikosiGakuSotoNull Then
                            KintoRow.ZenkiKurikoshiGakuSoto = Gsk16x6x2021Data.C_Gsk16x6x2021(i).ZenkiKurikosiGakuSoto
                        End If
                        '翌期に繰り越す額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsToukiSonkinNinyouGakuNull Then
                            ' ToukiSonkinNinyouGaku lands in the row's TokiKurikoshiGaku and is
                            ' summed the same way into the second header total.
                            KintoRow.TokiKurikoshiGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).ToukiSonkinNinyouGaku
                            '本年分の償却超過額計
                            TokiKurikoshiGaku += KintoRow.TokiKurikoshiGaku
                        End If
                        '翌期に繰り越す不能額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsYokukiKurikoshiGakuNull Then
                            KintoRow.YokukiKurikoshiGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).YokukiKurikoshiGaku
                        End If
                        '翌期に繰り越す不足額（前期以前の繰越損失額を含む）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsYokukiKurikoshiFusokuGakuNull Then
                            KintoRow.YokukiKurikoshiFusokuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).YokukiKurikoshiFusokuGaku
                        End If
                        '当期中の除却等に伴う控除額の不足額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsTokiKirisuteFusokuGakuNull Then
                            KintoRow.TokiKirisuteFusokuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).TokiKirisuteFusokuGaku
                        End If
                        '差引翌期に繰り越す不能額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsSashihikiYokukiKurikoshiGakuNull Then
                            KintoRow.SashihikiYokukiKurikoshiGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).SashihikiYokukiKurikoshiGaku
                        End If
                        '前期からの繰越控除不足額（前期以前の繰越損失額を含む）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsYokukiKurikoshiFusokuGakuZenkiNull Then
                            KintoRow.YokukiKurikoshiFusokuGakuZenki = Gsk16x6x2021Data.C_Gsk16x6x2021(i).YokukiKurikoshiFusokuGakuZenki
                        End If
                        '着工年月繰越控除不足額（前期以前の繰越損失額を含む）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsYokukiKurikoshiFusokuGakuTokiNull Then
                            KintoRow.YokukiKurikoshiFusokuGakuToki = Gsk16x6x2021Data.C_Gsk16x6x2021(i).YokukiKurikoshiFusokuGakuToki
                        End If

                        ' GappeiShokyakuFusokuGaku follows the same rule as the fields above and
                        ' is copied only when present.
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsGappeiShokyakuFusokuGakuNull Then
                            KintoRow.GappeiShokyakuFusokuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).GappeiShokyakuFusokuGaku
                        End If

                        ' The row is appended only after all its fields are set. MeisaiID then
                        ' increments so the next type "0" row gets the following number.
                        ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.AddM_HtsB16x06KintoMeisaiRow(KintoRow)
                        KintoMeisaiId += 1
                    ' Type "1" adds no detail row; it only makes sure one header row exists,
                    ' creating it with the IDs when the table is empty and otherwise reusing row
                    ' 0. Other type values, and rows whose type is null, add nothing in this
                    ' section.
                    Case "1"
                        'ヘッダがない場合は１件追加
                        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
                            HeaderRow = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.NewM_HtsB16x06Row
                            HeaderRow.JimushoID = UserContext.JimushoID
                            HeaderRow.NaibuID = UserContext.Komonsaki.NaibuID
                        Else
                            HeaderRow = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06(0)
                        End If
                        ' The table is still empty exactly when HeaderRow was created just above,
                        ' so a reused row 0 is never added a second time.
                        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
                            ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.AddM_HtsB16x06Row(HeaderRow)
                        End If

                End Select

            End If

            '2025経産屋外様式対応-------------------------------------------------------
            If optKurinobeIchijiInyoKbn1.Checked AndAlso Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsShohoMeisaiTypeKbnNull Then
                '--------------------------------------------------------------------

                Select Case Gsk16x6x2021Data.C_Gsk16x6x2021(i).ShohoMeisaiTypeKbn
                    ' Type "0" in this section builds one Ichiji detail row, with its own MeisaiID
                    ' counter independent of the Kinto counter.
                    Case "0" '一時所得及び不動産所得の収入金額
                        IchijiRow = ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow

                        IchijiRow.JimushoID = UserContext.JimushoID
                        IchijiRow.NaibuID = UserContext.Komonsaki.NaibuID
                        IchijiRow.MeisaiID = IchijiMeisaiId

                        '屋外作業場取得資産区分
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsIchijiShisanNameNull Then
                            ' This uses the same cut as the Kinto name: 15 or more Shift_JIS bytes
                            ' go through MidB with start 1 and length 14.
                            If Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x6x2021Data.C_Gsk16x6x2021(i).IchijiShisanName) >= 15 Then
                                IchijiRow.ShisanShurui = Framework.Library.Strings.MidB(Gsk16x6x2021Data.C_Gsk16x6x2021(i).IchijiShisanName, 1, 14)
                            Else
                                IchijiRow.ShisanShurui = Gsk16x6x2021Data.C_Gsk16x6x2021(i).IchijiShisanName
                            End If
                        End If

                        '本年分の取得価額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsIchijiShishutsuKingakuNull Then
                            IchijiRow.ShishutsuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).IchijiShishutsuKingaku
                        End If
                        '前期以前の既償却額（割増特例対象外）
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsZenkiShokyakuGakuSotoNull Then
                            IchijiRow.ZenkiShokyakuGakuSoto = Gsk16x6x2021Data.C_Gsk16x6x2021(i).ZenkiShokyakuGakuSoto
                        End If
                        '前期以前の既償却額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsZenkiShokyakuGakuNull Then
                            IchijiRow.ZenkiShokyakuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).ZenkiShokyakuGaku
                        End If

                        '適用条文による普通償却限度計算
                        IchijiRow.TokiShokyakuGakuKbn = True

                        '当期分の普通償却額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsIchijiToukiShokyakuGakuNull Then
                            ' The TokiShokyakuGakuKbn flag above is set True on every Ichiji row
                            ' before this amount is copied.
                            IchijiRow.TokiShokyakuGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).IchijiToukiShokyakuGaku
                        End If
                        '期末帳簿価額
                        If Not Gsk16x6x2021Data.C_Gsk16x6x2021(i).IsKimatsuChoboKagakuNull Then
                            ' KimatsuChoboKagaku is copied into KimatsuChoboGaku as given, not
                            ' derived from the acquisition amount and prior depreciation.
                            IchijiRow.KimatsuChoboGaku = Gsk16x6x2021Data.C_Gsk16x6x2021(i).KimatsuChoboKagaku
                        End If

                        ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.AddM_HtsB16x06IchijiMeisaiRow(IchijiRow)
                        IchijiMeisaiId += 1

                    ' This is the same header guarantee as in the Kinto section. Whichever section
                    ' meets a type "1" row first creates the header, and later ones reuse it.
                    Case "1"
                        'ヘッダがない場合は１件追加
                        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
                            HeaderRow = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.NewM_HtsB16x06Row
                            HeaderRow.JimushoID = UserContext.JimushoID
                            HeaderRow.NaibuID = UserContext.Komonsaki.NaibuID
                        Else
                            HeaderRow = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06(0)
                        End If
                        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
                            ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.AddM_HtsB16x06Row(HeaderRow)
                        End If
                End Select

            End If

        Next
        ' These are local handles on the two detail tables for the padding step.
        Dim KintoMeisaiData As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiDataTable = ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai
        Dim IchijiMeisaiData As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiDataTable = ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai

        '明細数が違うときは行を追加し数を合わせる
        If KintoMeisaiData.Count < IchijiMeisaiData.Count Then
            ' Padding rows hold only the IDs, with MeisaiID continuing from the current count. For
            ' example, 3 Kinto rows and 5 Ichiji rows give two blank Kinto rows numbered 3 and 4,
            ' so both tables end with 5 rows.
            Dim KintoMeisai As Integer = KintoMeisaiData.Count
            While KintoMeisaiData.Count < IchijiMeisaiData.Count
                KintoRow = KintoMeisaiData.NewM_HtsB16x06KintoMeisaiRow
                KintoRow.JimushoID = UserContext.JimushoID
                KintoRow.NaibuID = UserContext.Komonsaki.NaibuID
                KintoRow.MeisaiID = KintoMeisai
                KintoMeisaiData.AddM_HtsB16x06KintoMeisaiRow(KintoRow)
                KintoMeisai += 1
            End While
        ElseIf IchijiMeisaiData.Count < KintoMeisaiData.Count Then
            ' At most one of the two padding branches runs, and equal counts skip padding
            ' entirely.
            Dim IchijiMeisai As Integer = IchijiMeisaiData.Count
            While IchijiMeisaiData.Count < KintoMeisaiData.Count
                IchijiRow = IchijiMeisaiData.NewM_HtsB16x06IchijiMeisaiRow
                IchijiRow.JimushoID = UserContext.JimushoID
                IchijiRow.NaibuID = UserContext.Komonsaki.NaibuID
                IchijiRow.MeisaiID = IchijiMeisai
                IchijiMeisaiData.AddM_HtsB16x06IchijiMeisaiRow(IchijiRow)
                IchijiMeisai += 1
            End While
        End If

        '合計の計算
        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
            ' When no type "1" row was seen, the header is created here. After a non-empty import,
            ' the HtsB16x06 table therefore holds exactly one header row, at index 0.
            HeaderRow = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.NewM_HtsB16x06Row
            HeaderRow.JimushoID = UserContext.JimushoID
            HeaderRow.NaibuID = UserContext.Komonsaki.NaibuID
            ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.AddM_HtsB16x06Row(HeaderRow)
        End If
        HeaderRow = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06(0)

        ' The totals overwrite whatever row 0 held, and are 0 when no Kinto row contributed.
        HeaderRow.KintoShokyakuChokaTotal = ShokyakuChokaGaku
        HeaderRow.KintoTokiKurikoshiTotal = TokiKurikoshiGaku

        'インスタンスの破棄
        HeaderRow = Nothing
        ' Setting these locals to Nothing removes no rows; the rows stay in their tables.
        KintoRow = Nothing
        IchijiRow = Nothing

    End Sub

#End Region

#Region "GSK16x7データから入力"

    ''' <summary>
    ''' GSK16x7データから入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GskData_B16x7Inyo()

        ' This counter supplies detail MeisaiIDs starting at 0 for source row 1, because source
        ' row 0 is consumed as the header.
        Dim MeisaiId As Integer = 0

        '明細をクリア
        ShinkokushoInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Clear()

        ' Details are cleared unconditionally and before this check, with no option test as in the
        ' B16x6 import. An empty source therefore leaves no detail rows but keeps the existing
        ' header.
        If Gsk16x7x19Data.C_Gsk16x7x19.Count = 0 Then
            Exit Sub
        End If
        '２枚目データ全クリア
        ShinkokushoInputData.HtsB16x07Data.M_HtsB16x07.Clear()

        Dim HeaderRow As HtsB16x07Data.M_HtsB16x07Row
        Dim MeisaiRow As HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow

        'レコード０の内容は普通建物について行を変える
        '記入データから手入力に入力
        For i As Integer = 0 To Gsk16x7x19Data.C_Gsk16x7x19.Count - 1
            ' Source row 0 becomes the header with only its Total copied, and each later row
            ' becomes a detail. For 4 source rows the result is one header and three details with
            ' MeisaiID 0, 1 and 2.
            Select Case i
                Case Is = 0
                    HeaderRow = ShinkokushoInputData.HtsB16x07Data.M_HtsB16x07.NewM_HtsB16x07Row
                    HeaderRow.JimushoID = UserContext.JimushoID
                    HeaderRow.NaibuID = UserContext.Komonsaki.NaibuID

                    '固定資産又は山林の取得価額
                    If Not Gsk16x7x19Data.C_Gsk16x7x19(i).IsTotalNull Then
                        HeaderRow.TokiShutokuGakuTotal = Gsk16x7x19Data.C_Gsk16x7x19(i).Total
                    End If

                    ' A header is added only when i = 0, and the table was cleared just before the
                    ' loop, so it ends with exactly one header row.
                    ShinkokushoInputData.HtsB16x07Data.M_HtsB16x07.AddM_HtsB16x07Row(HeaderRow)
                Case Else
                    MeisaiRow = ShinkokushoInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.NewM_HtsB16x07MeisaiRow

                    MeisaiRow.JimushoID = UserContext.JimushoID
                    MeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                    MeisaiRow.MeisaiID = MeisaiId

                    '資産の種類
                    If Not Gsk16x7x19Data.C_Gsk16x7x19(i).IsShisanShuruiNull Then
                        ' The limit here is one byte shorter than in the B16x6 import. Names of 14
                        ' or more Shift_JIS bytes go through MidB with start 1 and length 13, so
                        ' seven full-width characters (14 bytes) are cut while six (12 bytes) are
                        ' kept.
                        If Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x7x19Data.C_Gsk16x7x19(i).ShisanShurui) >= 14 Then
                            MeisaiRow.ShisanShurui = Framework.Library.Strings.MidB(Gsk16x7x19Data.C_Gsk16x7x19(i).ShisanShurui, 1, 13)
                        Else
                            MeisaiRow.ShisanShurui = Gsk16x7x19Data.C_Gsk16x7x19(i).ShisanShurui
                        End If
                    End If
                    '構造
                    If Not Gsk16x7x19Data.C_Gsk16x7x19(i).IsShisanKouzoNull Then
                        MeisaiRow.ShisanKozou = Gsk16x7x19Data.C_Gsk16x7x19(i).ShisanKouzo
                    End If
                    '細目
                    If Not Gsk16x7x19Data.C_Gsk16x7x19(i).IsShisanSaimokuNull Then
                        MeisaiRow.ShisanSaimoku = Gsk16x7x19Data.C_Gsk16x7x19(i).ShisanSaimoku
                    End If
                    '取得年月
                    If Not Gsk16x7x19Data.C_Gsk16x7x19(i).IsShisanNengetsuNull Then
                        MeisaiRow.ShutokuDate = Gsk16x7x19Data.C_Gsk16x7x19(i).ShisanNengetsu
                    End If
                    '最初取得価額
                    If Not Gsk16x7x19Data.C_Gsk16x7x19(i).IsKagakuSeisakuNull Then
                        MeisaiRow.ShutokuGaku = Gsk16x7x19Data.C_Gsk16x7x19(i).KagakuSeisaku
                    End If
                    '減額相当額
                    If Not Gsk16x7x19Data.C_Gsk16x7x19(i).IsKagakuKeijoNull Then
                        MeisaiRow.AsshukuHikiateGaku = Gsk16x7x19Data.C_Gsk16x7x19(i).KagakuKeijo
                    End If
                    '最初取得価額（差引後）
                    If Not Gsk16x7x19Data.C_Gsk16x7x19(i).IsKagakuKaiteiNull Then
                        ' The three amounts are copied independently. SashihikiShutokuGaku comes
                        ' from KagakuKaitei and is not computed from the two amounts above.
                        MeisaiRow.SashihikiShutokuGaku = Gsk16x7x19Data.C_Gsk16x7x19(i).KagakuKaitei
                    End If

                    ' The counter increments only after Add, so detail IDs run without gaps in
                    ' source order.
                    ShinkokushoInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.AddM_HtsB16x07MeisaiRow(MeisaiRow)
                    MeisaiId += 1
            End Select

        Next

        'インスタンスの破棄
        HeaderRow = Nothing
        ' As in the B16x6 import, only the local references are cleared, and the rows stay in
        ' their tables.
        MeisaiRow = Nothing

    End Sub

#End Region

End Class
