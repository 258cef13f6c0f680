' Fills carried-over columns of the single M_HtsB05x01 row from amounts in the single M_HtsB05x02
' row, and adds an auto-transfer entry point and a detail-ID numbering helper to this partial
' class. AfterKaiseiJokenCalc handles three tax groups in the same pattern: a decrease total built
' from positive payment columns, an interim increase copied straight across, and a final increase
' that, for the corporate group only, depends on the filing category in M_HtsBasicInfo. Each
' target column is written only when its matching Kbn flag on M_HtsB05x01 is false, so a true flag
' keeps the value already in the row. CalcTenki always runs AutoTenki1 and then runs AutoTenki2
' only when a flag on M_HtsBeppyoRelation is set, so the second step sees any changes made by the
' first. makeMeisaiID returns the next number for a table's ID column and leaves the table's
' default view filter and sort as it found them.
Imports Jalnorex.Pap05.Framework.Data

Imports Jalnorex.Pap05.Framework.Data.DB
Imports Jalnorex.Pap05.Framework.Data.DB.OleDB
Imports Jalnorex.Pap05.Framework.Data.DBAccess
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Hts.Data2025.Common
Imports Jalnorex.Pap05.Hts.Data2025.HtsB05x01
Imports Jalnorex.Pap05.Hts.Data2025.HtsB05x02
Imports Jalnorex.Pap05.Hts.Data2025.Master.FhMV02

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsB01x01
Imports Jalnorex.Pap05.Hts.Data2025.HtsB21x01
Imports Jalnorex.Pap05.Hts.Data2025.HtsB23x01
Imports Jalnorex.Pap05.Hts.Data2025.HtsB26x01
Imports Jalnorex.Pap05.Hts.Data2025.HtsBeppyoRelation
Imports Jalnorex.Pap05.Hts.Data2025.HtsB13x01
Imports Jalnorex.Pap05.Framework.DataAccess.DBAccess
Imports Jalnorex.Pap05.Hts.Data2025.Common.CalcData
Imports Jalnorex.Pap05.Hts.Data2025.Common.Const
Imports Jalnorex.Pap05.Hts.Data2025.Master.FhMV03
Imports Jalnorex.Pap05.Hts.BusinessLogic2025.Base
Imports Jalnorex.Pap05.Hts.Data2025.Master.FhMZ02
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess


Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsB05x01CalcLogic
        Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

#Region "[増減表計算]"


#Region "[確定条件・期中仮払金額の計算]"
        ''' <summary>
        ''' Writes into the passed DataSet in place and returns the same instance. Every read and
        ''' write targets row 0 of M_HtsB05x01 and M_HtsB05x02, so both tables must hold at least
        ''' one row, and a missing table or column fails at run time instead of being skipped.
        ''' </summary>
        Private Function AfterKaiseiJokenCalc(ds As DataSet) As DataSet

            Dim dtB05x01 As DataTable = ds.Tables("M_HtsB05x01")
            ' Rows(0) throws if the table is empty; no other row is read or changed.
            Dim drB05x01 As DataRow = dtB05x01.Rows(0)

            ' Each accumulator starts at zero and feeds only one decrease block below, so when
            ' that block's flag is true the accumulator goes unused and its target column is
            ' untouched.
            Dim TranMinoHojinKichuGensho As Decimal = 0 '未納法人税_期首_減少_科目更正増減_法人合計
            Dim TranMinoDofukenKichuGensho As Decimal = 0 '未納法人税_期首_減少_科目更正増減_地方法人税_都道府県分_合計
            Dim TranMinoShichosonKichuGensho As Decimal = 0 '未納法人税_期首_減少_科目更正増減_地方法人税_市町村分_合計

            Dim dtB05x02 As DataTable = ds.Tables("M_HtsB05x02")
            Dim drB05x02 As DataRow = dtB05x02.Rows(0)

            '　法人税額_期首_減少_科目更正増減
            '　■法人税額_期首_減少_科目更正増減フラグ判定
            '　☆減少上段　科目更正増減 = on の場合
            '　　　　（１）　未納法人税_期首_減少_科目更正増減_法人合計　＝　法人税額_期首_減少_科目更正増減_法人合計　（繰越欄のみ）
            '　※ 減少下段 確定増減 ((当期申告 + 中間過納額充当額)) について、納付している場合で中間法人税額    (本表申告加算税額)が発生している場合、
            '                        確定増減 ((当期申告 + 中間過納額充当額)) + 中間法人税額（本表申告加算税額）の計算を 行い  ただし、かん付金額がある場合( = on の場合)、
            '                 かん付がある : (当期申告 + 中間過納額充当額 + 中間法人税額（本表申告加算税額）) - かん付金額
            '                 かん付がない : (当期申告 + 中間過納額充当額 + 中間法人税額（本表申告加算税額）)　
            '                 を法人税額_期首_減少_確定増減_法人合計　に代入
            ' ただし、提出区分が'2'(更正の請求の場合) の場合、上記の計算は行わない
            '     １) 法人税額_期首_減少_確定増減_法人合計 (当期分)(on) = 法人税額_期首_減少_確定増減_法人合計 (当期分) (on)
            If Not NBool(drB05x01("MinoHojinKichuGenshoKbn")) Then
                ' Only strictly positive amounts are added; zero and negative values are skipped
                ' instead of reducing the total. For example, values 100, -50 and 30 across these
                ' columns give 130, not 80. The corporate block adds fifteen columns: six for
                ' slots 1 and 2, three interim ones and six Kampu counterparts.
                If NDec(drB05x02("Hojin1JutoTorikuzushiNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin1JutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("Hojin1KaribaraiKeiriNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin1KaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("Hojin1SonkinKeiriNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin1SonkinKeiriNofu")) : End If
                If NDec(drB05x02("Hojin2JutoTorikuzushiNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin2JutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("Hojin2KaribaraiKeiriNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin2KaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("Hojin2SonkinKeiriNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin2SonkinKeiriNofu")) : End If

                ' The interim (Chukan) payment columns go into the same running total as slots 1
                ' and 2, so the stored result combines both.
                If NDec(drB05x02("HojinChukanJutoTorikuzushiNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("HojinChukanJutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("HojinChukanKaribaraiKeiriNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("HojinChukanKaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("HojinChukanSonkinKeiriNofu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("HojinChukanSonkinKeiriNofu")) : End If

                ' The Kampu columns follow the same positive-only rule and are added, not
                ' subtracted, from the payment amounts.
                If NDec(drB05x02("Hojin1JutoTorikuzushiNofuKampu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin1JutoTorikuzushiNofuKampu")) : End If
                If NDec(drB05x02("Hojin1KaribaraiKeiriNofuKampu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin1KaribaraiKeiriNofuKampu")) : End If
                If NDec(drB05x02("Hojin1SonkinKeiriNofuKampu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin1SonkinKeiriNofuKampu")) : End If
                If NDec(drB05x02("Hojin2JutoTorikuzushiNofuKampu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin2JutoTorikuzushiNofuKampu")) : End If
                If NDec(drB05x02("Hojin2KaribaraiKeiriNofuKampu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin2KaribaraiKeiriNofuKampu")) : End If
                If NDec(drB05x02("Hojin2SonkinKeiriNofuKampu")) > 0 Then : TranMinoHojinKichuGensho += NDec(drB05x02("Hojin2SonkinKeiriNofuKampu")) : End If

                ' The target is overwritten even when no column was positive, so a false flag with
                ' all-zero or negative inputs stores 0 over any earlier value.
                drB05x01("MinoHojinKichuGensho") = TranMinoHojinKichuGensho
            End If

            '　法人税額_期首_増加_中間納付額・納税充当金_繰入額等
            '　（１）　未納法人税_期首_増加_中間納付額等_法人合計　＝　法人税額_期首_増加_中間納付額等_科目更正増減_法人合計　（繰越欄のみ）
            If Not NBool(drB05x01("MinoHojinKichuZokaChukanKbn")) Then
                ' Copied as is, with no sign check, so a negative source value is carried over
                ' unchanged, unlike the positive-only decrease totals.
                drB05x01("MinoHojinKichuZokaChukan") = NDec(drB05x02("HojinChukanToukiHasseiZei"))
            End If

            '　法人税額_期首_増加_確定納付額_科目更正増減_法人合計　(繰越欄のみ)
            '　法人税の課税標準額等又は欠損金額に異動を生ずる事由（科目更正増減の場合）に記載の金額がない場合（法人税額_期首_増加_確定納付額_科目更正増減_法人合計　＝　0の場合） は 以
            '　下の通りに計算し、そうでない場合には代入を行わない。

            '　※（申告区分が「2：更正の請求」の場合）
            '　　　　（２）　未納法人税_期首_増加_確定納付額_法人合計　=　0　

            '　※（申告区分以外の場合）
            '　　　　（２）　未納法人税_期首_増加_確定納付額_法人合計　=　法人税額_期首_増加_確定納付額_科目更正増減_法人合計　（繰越欄のみ）
            If Not NBool(drB05x01("MinoHojinKichuZokaKakuteiKbn")) Then
                ' The filing category is read only when this flag is false, and it affects only
                ' the corporate final increase in this method.
                Dim shinkokuKbn As String =
                    NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                ' Branch order matters: category "2" forces 0 before any amount is examined.
                ' Otherwise only the positive parts of the tax and its Kampu amount are kept and
                ' added: tax 500 with Kampu 20 gives 520, tax 500 with Kampu 0 gives 500, tax 0
                ' with Kampu 20 gives 20.
                If shinkokuKbn = "2" Then
                    '　※（申告区分が「2：更正の請求」の場合）
                    '　　　　（２）　未納法人税_期首_増加_確定納付額_法人合計　=　0　
                    drB05x01("MinoHojinKichuZokaKakutei") = 0
                ElseIf (NDec(drB05x02("HojinKakuteiToukiHasseiZei")) > 0 AndAlso
                      NDec(drB05x02("HojinKakuteiToukiHasseiZeiKampu")) > 0) Then
                    '　　　　　①「法人税額_期首_増加_確定納付額_科目更正増減_法人合計(繰越)」＞0 AND
                    '　　　　　　「法人税額_期首_増加_確定納付額_科目更正増減_加算税額_法人合計(繰越)」>0 -->
                    '　　　　　　「法人税額_期首_増加_確定納付額_科目更正増減_法人合計(繰越) ＋
                    '　　　　　　　法人税額_期首_増加_確定納付額_科目更正増減_加算税額_法人合計(繰越)　の金額を
                    '　　　　　　　法人税額_期首_増加_確定納付額_科目更正増減_法人合計のtextフィールドに転記。
                    drB05x01("MinoHojinKichuZokaKakutei") =
                        NDec(drB05x02("HojinKakuteiToukiHasseiZei")) +
                        NDec(drB05x02("HojinKakuteiToukiHasseiZeiKampu"))

                ElseIf (NDec(drB05x02("HojinKakuteiToukiHasseiZei")) > 0 AndAlso
                      NDec(drB05x02("HojinKakuteiToukiHasseiZeiKampu")) <= 0) Then
                    '　イ.　①「法人税額_期首_増加_確定納付額_科目更正増減_法人合計(繰越)」＞0 AND 
                    '　　　　　　「法人税額_期首_増加_確定納付額_科目更正増減_加算税額_法人合計(繰越)」<=0 -->
                    '　　　　　　「法人税額_期首_増加_確定納付額_科目更正増減_法人合計(繰越) の金額を
                    '　　　　　　　法人税額_期首_増加_確定納付額_科目更正増減_法人合計のtextフィールドに転記。
                    drB05x01("MinoHojinKichuZokaKakutei") =
                        NDec(drB05x02("HojinKakuteiToukiHasseiZei"))

                ElseIf (NDec(drB05x02("HojinKakuteiToukiHasseiZei")) <= 0 AndAlso
                      NDec(drB05x02("HojinKakuteiToukiHasseiZeiKampu")) > 0) Then
                    '　　　　　　a.①「法人税額_期首_増加_確定納付額_科目更正増減_法人合計(繰越)」<= 0 AND
                    '　　　　　　　　「法人税額_期首_増加_確定納付額_科目更正増減_加算税額_法人合計(繰越)」> 0　　の時
                    '　　　　　　　　②「法人税額_期首_増加_確定納付額_科目更正増減_加算税額_法人合計(繰越)　の金額
                    '　　　　　　　　　　　  を
                    '　　　　　　　　　　　「法人税額_期首_増加_確定納付額_科目更正増減_法人合計 のtextフィールドに転記する。
                    drB05x01("MinoHojinKichuZokaKakutei") =
                        NDec(drB05x02("HojinKakuteiToukiHasseiZeiKampu"))
                Else
                    ' Reached when neither amount is positive, for example tax -10 and Kampu 0, so
                    ' a negative amount is never carried into this column.
                    drB05x01("MinoHojinKichuZokaKakutei") = 0D
                End If
            End If

            '　２）　　地方法人税額_期首_減少_科目更正増減
            '　地方法人税額_期首_減少_科目更正増減
            '　■地方法人税額_期首_減少_科目更正増減フラグ判定
            '　　☆減少上段　科目更正増減 = on の場合
            '　　　　（１）　未納地方法人税_期首_減少_科目更正増減_都道府県分_法人合計　＝　地方法人税額_期首_減少_科目更正増減_都道府県分_合計　（繰越欄のみ）
            If Not NBool(drB05x01("MinoDofukenKichuGenshoKbn")) Then
                ' Same positive-only summing as the corporate block, over the prefecture-level
                ' columns with the same fifteen suffixes.
                If NDec(drB05x02("Dofuken1JutoTorikuzushiNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken1JutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("Dofuken1KaribaraiKeiriNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken1KaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("Dofuken1SonkinKeiriNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken1SonkinKeiriNofu")) : End If
                If NDec(drB05x02("Dofuken2JutoTorikuzushiNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken2JutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("Dofuken2KaribaraiKeiriNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken2KaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("Dofuken2SonkinKeiriNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken2SonkinKeiriNofu")) : End If

                If NDec(drB05x02("DofukenChukanJutoTorikuzushiNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("DofukenChukanJutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("DofukenChukanKaribaraiKeiriNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("DofukenChukanKaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("DofukenChukanSonkinKeiriNofu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("DofukenChukanSonkinKeiriNofu")) : End If

                If NDec(drB05x02("Dofuken1JutoTorikuzushiNofuKampu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken1JutoTorikuzushiNofuKampu")) : End If
                If NDec(drB05x02("Dofuken1KaribaraiKeiriNofuKampu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken1KaribaraiKeiriNofuKampu")) : End If
                If NDec(drB05x02("Dofuken1SonkinKeiriNofuKampu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken1SonkinKeiriNofuKampu")) : End If

                If NDec(drB05x02("Dofuken2JutoTorikuzushiNofuKampu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken2JutoTorikuzushiNofuKampu")) : End If
                If NDec(drB05x02("Dofuken2KaribaraiKeiriNofuKampu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken2KaribaraiKeiriNofuKampu")) : End If
                If NDec(drB05x02("Dofuken2SonkinKeiriNofuKampu")) > 0 Then : TranMinoDofukenKichuGensho += NDec(drB05x02("Dofuken2SonkinKeiriNofuKampu")) : End If

                ' As with the corporate total, a false flag always overwrites this column, storing
                ' 0 when no source value is positive.
                drB05x01("MinoDofukenKichuGensho") = TranMinoDofukenKichuGensho
            End If

            '　地方法人税額_期首_増加_中間納付額等_科目更正増減_合計
            '　（１）　未納地方法人税_期首_増加_中間納付額_都道府県分_法人合計　＝　地方法人税額_期首_増加_中間納付額等_科目更正増減_都道府県分_合計　（繰越欄のみ）
            If Not NBool(drB05x01("MinoDofukenKichuZokaChukanKbn")) Then
                ' Direct copy without a sign check, matching the corporate interim increase.
                drB05x01("MinoDofukenKichuZokaChukan") = NDec(drB05x02("DofukenChukanToukiHasseiZei"))
            End If

            '　地方法人税額_期首_増加_確定納付額_科目更正増減_都道府県分_合計　(繰越欄のみ)
            '　（１）　未納地方法人税_期首_増加_確定納付額_都道府県分_法人合計　=　地方法人税額_期首_増加_確定納付額_科目更正増減_都道府県分_合計　（繰越欄のみ）
            If Not NBool(drB05x01("MinoDofukenKichuZokaKakuteiKbn")) Then
                ' Unlike the corporate final increase, this copies one source column directly: the
                ' filing category is not consulted, no second amount is added, and negatives pass
                ' through.
                drB05x01("MinoDofukenKichuZokaKakutei") = NDec(drB05x02("DofukenKakuteiToukiHasseiNoufuZei"))
            End If

            '　3）_市町村民税額_期首_減少_科目更正増減_合計
            '　■市町村民税額_期首_減少_科目更正増減フラグ判定
            '　　☆減少上段　科目更正増減 = on の場合
            '　　　　（１）　未納市町村民税_期首_減少_科目更正増減_法人合計　＝　市町村民税額_期首_減少_科目更正増減_合計　（繰越欄のみ）
            If Not NBool(drB05x01("MinoShichosonKichuGenshoKbn")) Then
                ' Municipal decrease total built from the same fifteen-column pattern and
                ' positive-only rule as the two blocks above.
                If NDec(drB05x02("Shichoson1JutoTorikuzushiNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson1JutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("Shichoson1KaribaraiKeiriNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson1KaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("Shichoson1SonkinKeiriNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson1SonkinKeiriNofu")) : End If

                If NDec(drB05x02("Shichoson2JutoTorikuzushiNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson2JutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("Shichoson2KaribaraiKeiriNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson2KaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("Shichoson2SonkinKeiriNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson2SonkinKeiriNofu")) : End If

                If NDec(drB05x02("ShichosonChukanJutoTorikuzushiNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("ShichosonChukanJutoTorikuzushiNofu")) : End If
                If NDec(drB05x02("ShichosonChukanKaribaraiKeiriNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("ShichosonChukanKaribaraiKeiriNofu")) : End If
                If NDec(drB05x02("ShichosonChukanSonkinKeiriNofu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("ShichosonChukanSonkinKeiriNofu")) : End If

                If NDec(drB05x02("Shichoson1JutoTorikuzushiNofuKampu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson1JutoTorikuzushiNofuKampu")) : End If
                If NDec(drB05x02("Shichoson1KaribaraiKeiriNofuKampu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson1KaribaraiKeiriNofuKampu")) : End If
                If NDec(drB05x02("Shichoson1SonkinKeiriNofuKampu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson1SonkinKeiriNofuKampu")) : End If

                If NDec(drB05x02("Shichoson2JutoTorikuzushiNofuKampu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson2JutoTorikuzushiNofuKampu")) : End If
                If NDec(drB05x02("Shichoson2KaribaraiKeiriNofuKampu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson2KaribaraiKeiriNofuKampu")) : End If
                If NDec(drB05x02("Shichoson2SonkinKeiriNofuKampu")) > 0 Then : TranMinoShichosonKichuGensho += NDec(drB05x02("Shichoson2SonkinKeiriNofuKampu")) : End If

                ' Written only under a false flag; a zero result still overwrites the stored
                ' value.
                drB05x01("MinoShichosonKichuGensho") = TranMinoShichosonKichuGensho
            End If

            '　市町村民税額_期首_増加_中間納付額_科目更正増減_合計
            '　（１）　未納市町村民税_期首_増加_中間納付額_法人合計　＝　市町村民税額_期首_増加_中間納付額_科目更正増減_合計（繰越欄のみ）
            If Not NBool(drB05x01("MinoShichosonKichuZokaChukanKbn")) Then
                ' Direct copy of the municipal interim amount, negatives included.
                drB05x01("MinoShichosonKichuZokaChukan") = NDec(drB05x02("ShichosonChukanToukiHasseiZei"))
            End If

            '　市町村民税額_期首_増加_確定納付額_科目更正増減_合計
            '　（１）　未納市町村民税_期首_増加_確定納付額_法人合計　=　市町村民税額_期首_増加_確定納付額_科目更正増減_合計　（繰越欄のみ）
            If Not NBool(drB05x01("MinoShichosonKichuZokaKakuteiKbn")) Then
                ' Direct copy like the prefecture final increase, independent of the filing
                ' category.
                drB05x01("MinoShichosonKichuZokaKakutei") = NDec(drB05x02("ShichosonKakuteiToukiHasseiNoufuZei"))
            End If

            ' Only the local variable is cleared; the row stays in its table with the values
            ' written above.
            drB05x02 = Nothing

            ' Returns the same DataSet that was passed in, now holding the updated M_HtsB05x01
            ' row.
            Return ds
        End Function
#End Region

        ''' <summary>
        ''' 自動転記計算を行う
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト</param>
        ''' <param name="ds">内部処理で利用するDataSet</param>
        ''' <returns>ds</returns>
        ''' <remarks></remarks>
        Public Function CalcTenki(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' AutoTenki1 always runs first on the same DataSet, so AutoTenki2 sees any changes it
            ' made.
            AutoTenki1(UserContext, ds)

            '「利益積立金額のうち還付所得税額とあるが…」の場合のみ計算
            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("RiekiTsumitateKampuTenkiKbn")) Then
                ' Runs only when RiekiTsumitateKampuTenkiKbn on row 0 of M_HtsBeppyoRelation is
                ' true, so that table needs at least one row; otherwise the second step is skipped
                ' entirely.
                AutoTenki2(UserContext, ds)
            End If

            ' The DataSet is changed through the called methods and returned as the same instance;
            ' UserContext is only passed along.
            Return ds
        End Function

        ''' <summary>
        ''' Computes the next ID as one more than the largest value in the ID column across the
        ''' view's rows, ignoring any row filter; an empty view yields 0. The column name defaults
        ''' to MeisaiID. The number is not reserved, so two calls before a row is added return the
        ''' same value.
        ''' </summary>
        Private Function makeMeisaiID(ByVal table As DataTable, Optional meisaiIdColumnName As String = "MeisaiID") As Integer
            '新規追加行に採番する
            Dim filterdataView As DataView = table.DefaultView
            ' The default view is shared by everything that uses this table, so its current filter
            ' and sort are saved here and put back before returning.
            Dim Filter As String = filterdataView.RowFilter
            Dim Sort As String = filterdataView.Sort
            ' Clearing the filter lets rows hidden by a caller's filter still count toward the
            ' maximum; the view's row-state filter is left as it is, so rows excluded by it stay
            ' excluded.
            filterdataView.RowFilter = ""


            Dim MeisaiIDMAX As Integer

            ' Sorting descending puts the largest ID at index 0, so a single read gives the
            ' maximum. For IDs 0, 3 and 7 the first row holds 7 and the result is 8.
            filterdataView.Sort = meisaiIdColumnName + " DESC"

            If filterdataView.Count > 0 Then
                MeisaiIDMAX = NInt(filterdataView(0)(meisaiIdColumnName)) + 1
            Else
                ' No visible rows means numbering starts at 0.
                MeisaiIDMAX = 0
            End If

            ' Restoring the saved filter and sort returns the view to the state the caller had
            ' before this call.
            filterdataView.RowFilter = Filter
            filterdataView.Sort = Sort

            Return MeisaiIDMAX
        End Function

#End Region

    End Class

End Namespace
