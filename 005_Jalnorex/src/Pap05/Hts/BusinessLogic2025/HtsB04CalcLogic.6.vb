' Fills the computed amounts of the single M_HtsB04 row from the other tables of the DataSet and
' returns that same DataSet. It first copies corporate tax, prefectural tax, tax allowance,
' incidental tax, depreciation, entertainment expense and dividend figures into paired columns.
' These come from the GetCalc1Seishiki helpers and from M_HtsB05x02, M_HtsB15, M_HtsB08x01 and
' M_HtsB16x01/02/04, and each Sogaku column mirrors its Ryuho or ShagaiKingaku counterpart. It
' then totals additions and deductions per column (Sogaku, Ryuho, outflow, bracketed outflow) from
' these items plus the KasanMeisai and GenzanMeisai detail rows, and finally derives the
' provisional totals from current profit. Every total reads values written earlier in the method,
' so moving a copy below the sum that reads it leaves a stale figure in the total.
Option Strict On

Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsB04CalcLogic
    Inherits BusinessLogicBase

    '******************************************************************************
    '機能：所得の金額の計算（正式様式）
    '
    '引数：UserContext ユーザコンテキスト
    '      ds          データセット
    '
    '戻り値：データセット
    '
    '備考：
    '******************************************************************************
    Public Function Calc1Seishiki(ByVal UserContext As UserContextData,
                                                ByVal ds As DataSet) As DataSet

        ' Despite the row-like names, dr and tmpr hold whole detail tables: dr the addition
        ' details and tmpr the deduction details.
        Dim dr As DataTable
        Dim tmpr As DataTable
        Dim KasanCnt As Integer
        Dim GenzanCnt As Integer
        ' Reset to zero below but not read again in this method.
        Dim ShotokuPrnCnt As Integer
        Dim tmpRow As DataRow

        '所得計算情報（Ｍ＿ＨＴＳＢ０４）の取得

        Dim MainRow As DataRow
        ' Every result is written into this one row, so M_HtsB04 must hold at least one row; row 0
        ' of each companion table is read the same way.
        MainRow = ds.Tables("M_HtsB04").Rows(0)

        '処理カウンタの初期化
        ShotokuPrnCnt = 0

        dr = ds.Tables("M_HtsB04KasanMeisai")
        tmpr = ds.Tables("M_HtsB04GenzanMeisai")

        '加算明細 件数
        KasanCnt = dr.Rows.Count

        '減算明細 件数
        GenzanCnt = tmpr.Rows.Count

        Dim HojinZei As Decimal
        HojinZei = 0

        ' 法人税額の計算
        HojinZei = GetCalc1SeishikiKoban2_2(ds)
        ' Each item pair follows the same pattern: the computed value goes into the Ryuho
        ' (retained) column and the Sogaku (total) column is then copied from it, so both columns
        ' carry the same amount.
        MainRow("SonkinSannyuHojinZeiRyuho") = HojinZei
        MainRow("SonkinSannyuHojinZeiSogaku") = NullReplace.NDec(MainRow("SonkinSannyuHojinZeiRyuho"))


        Dim HojinZei2 As Decimal
        HojinZei2 = 0

        ' 道府県民税額 
        HojinZei2 = GetCalc1SeishikiKoban3_2(ds)
        MainRow("SonkinSannyuDofukemminZeiRyuho") = HojinZei2
        MainRow("SonkinSannyuDofukemminZeiSogaku") = NullReplace.NDec(MainRow("SonkinSannyuDofukemminZeiRyuho"))

        ' 納税充当額 
        MainRow("SonkinSannyuNozeiJutoKinRyuho") = NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("KuriireNozeiJutoKin"))
        MainRow("SonkinSannyuNozeiJutoKinSogaku") = NullReplace.NDec(MainRow("SonkinSannyuNozeiJutoKinRyuho"))

        ' 附帯税額 
        MainRow("SonkinSannyuFutaizeiShagaiKingaku") = GetCalc1SeishikiKoban5_3(ds)
        MainRow("SonkinSannyuFutaizeiSogaku") = NullReplace.NDec(MainRow("SonkinSannyuFutaizeiShagaiKingaku"))

        '納税充当金から支出した事業税等の計算
        Dim htm As Decimal = 0
        ' 取崩し額（事業税）
        htm += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("TorikuzushiJigyoZei"))
        ' 取崩し額（その他・損金算入）
        htm += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("TorikuzushiOtherSonkinSannyu"))
        ' 取崩し額（その他・損金不算入）
        htm += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("TorikuzushiOtherSonkinFusannyu"))
        ' 取崩し額（その他）
        htm += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("TorikuzushiOtherKin"))
        '事業税等（流保）へセット
        MainRow("NozeiJutoJigyoZeiRyuho") = htm
        '事業税等（総額）へセット
        MainRow("NozeiJutoJigyoZeiSogaku") = NullReplace.NDec(MainRow("NozeiJutoJigyoZeiRyuho"))

        ' 減価償却の償却超過額の計算
        If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcGskKbn")) Then
            ' Runs only when ShotokuCalcGskKbn is true; otherwise the column keeps whatever value
            ' it already had, and the Sogaku copy below still mirrors that value.
            MainRow("ShokyakuChokagakuRyuho") = NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0)("SashihikiShokyakuGakuChoka")) + NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0)("SashihikiShokyakuGakuChoka")) + NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0)("SashihikiShokyakuGakuChoka"))
        End If

        ' 減価償却超過額の当期認容額の計算
        If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcGskKbn")) Then
            ' Six amounts are summed, the shortfall and reserve parts from each of the three
            ' M_HtsB16 tables. The flag test repeats the one above, so both depreciation items are
            ' either recalculated together or both left as they were.
            MainRow("TokininnyoGenkashokyakugakuRyuho") = NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0)("ChokaTokiNinyoFusokuGaku")) _
                                                        + NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0)("ChokaTokiNinyoTsumitateGaku")) _
                                                        + NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0)("ChokaTokiNinyoFusokuGaku")) _
                                                        + NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0)("ChokaTokiNinyoTsumitateGaku")) _
                                                        + NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0)("ChokaTokiNinyoFusokuGaku")) _
                                                        + NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0)("ChokaTokiNinyoTsumitateGaku"))
        End If
        ' These copies sit outside the flag checks, so Sogaku is refreshed even when the Ryuho
        ' values were not recalculated.
        MainRow("ShokyakuChokagakuSogaku") = NullReplace.NDec(MainRow("ShokyakuChokagakuRyuho"))   ' 総額項目更新
        MainRow("TokininnyoGenkashokyakugakuSogaku") = NullReplace.NDec(MainRow("TokininnyoGenkashokyakugakuRyuho")) ' 総額項目更新

        ' 交際費等の損金不算入額の計算
        MainRow("SonkinFusannyuKousaihiShagaiKingaku") = NullReplace.NDec(ds.Tables("M_HtsB15").Rows(0)("SonkinFusannyuGaku"))
        ' 受取配当等の益金不算入額の計算
        MainRow("EkikinFusannyuUketorihaitoShagaiKingaku") = NullReplace.NDec(ds.Tables("M_HtsB08x01").Rows(0)("EkikinFusannyuGaku"))
        MainRow("EkikinFusannyuUketorihaitoSogaku") = NullReplace.NDec(MainRow("EkikinFusannyuUketorihaitoShagaiKingaku")) ' 総額項目更新

        ' 加算処理
        If KasanCnt > 1 Then

            ' 事由の計算
            CalcJiyo(UserContext, ds)

            ' 社外流出区分
            If NullReplace.NDec(MainRow("KasanJiyoTotalShagaiKingakuSotogaki")) > 0 Then
                ' The ※ mark tags the addition reason total as bracketed outflow whenever the
                ' amount read after CalcJiyo is positive; zero or negative gets a full-width space
                ' instead.
                MainRow("KasanJiyoTotalShagaiKbn") = "※"
            Else
                MainRow("KasanJiyoTotalShagaiKbn") = "　"
            End If
        End If

        ' 減算処理
        If GenzanCnt > 1 Then

            ' 事由の計算
            CalcJiyo(UserContext, ds)

            ' 社外流出区分
            If NullReplace.NDec(MainRow("GenzanJiyoTotalShagaiKingakuSotogaki")) > 0 Then
                MainRow("GenzanJiyoTotalShagaiKbn") = "※"
            Else
                MainRow("GenzanJiyoTotalShagaiKbn") = "　"
            End If
        End If

        ' 当期利益（流保）＝総額－配当－その他社外流出
        MainRow("TokiriekiRyuho") = NullReplace.NDec(MainRow("TokiriekiSogaku")) - NullReplace.NDec(MainRow("TokiriekiShagaiHaito")) - NullReplace.NDec(MainRow("TokiriekiShagaiOther"))

        ' 総額項目更新
        MainRow("SonkinFusannyuYakuinKyuyoSogaku") = NullReplace.NDec(MainRow("SonkinFusannyuYakuinKyuyoShagaiKingaku"))
        ' 総額項目更新
        MainRow("SonkinFusannyuKousaihiSogaku") = NullReplace.NDec(MainRow("SonkinFusannyuKousaihiShagaiKingaku"))

        ' 加算計
        ' 加算合計額の【総額】
        Dim sotogaki As Decimal = 0
        ' Adds up the Sogaku of every addition detail row; the variable is reused below for the
        ' Ryuho sum.
        For Each tmpRow In ds.Tables("M_HtsB04KasanMeisai").Rows
            sotogaki += NullReplace.NDec(tmpRow("KasanMeisaiSogaku"))
        Next
        '加算合計額の【総額】　各総額項目の和　＋　加算明細データの総額
        MainRow("KasanTotalSogaku") = NullReplace.NDec(MainRow("SonkinSannyuHojinZeiSogaku")) _
                                    + NullReplace.NDec(MainRow("SonkinSannyuDofukemminZeiSogaku")) _
                                    + NullReplace.NDec(MainRow("SonkinSannyuNozeiJutoKinSogaku")) _
                                    + NullReplace.NDec(MainRow("SonkinSannyuFutaizeiSogaku")) _
                                    + NullReplace.NDec(MainRow("ShokyakuChokagakuSogaku")) _
                                    + NullReplace.NDec(MainRow("SonkinFusannyuYakuinKyuyoSogaku")) _
                                    + NullReplace.NDec(MainRow("SonkinFusannyuKousaihiSogaku")) _
                                    + sotogaki

        ' 流保
        '加算合計額の【流保】　各流保項目の和　＋　加算明細データの流保
        sotogaki = 0
        For Each tmpRow In ds.Tables("M_HtsB04KasanMeisai").Rows
            sotogaki += NullReplace.NDec(tmpRow("KasanMeisaiRyuho"))
        Next
        ' Only four main-row items count toward Ryuho; incidental tax, officer pay and
        ' entertainment are outflow items and are left out here.
        MainRow("KasanTotalRyuho") = NullReplace.NDec(MainRow("SonkinSannyuHojinZeiRyuho")) _
                                   + NullReplace.NDec(MainRow("SonkinSannyuDofukemminZeiRyuho")) _
                                   + NullReplace.NDec(MainRow("SonkinSannyuNozeiJutoKinRyuho")) _
                                   + NullReplace.NDec(MainRow("ShokyakuChokagakuRyuho")) _
                                   + sotogaki

        ' 社外流出（外書）
        Dim totalSogakuShagaiKingakuSotogaki As Decimal = 0
        ' 社外流出
        Dim totalSogakuShagaiKingaku As Decimal = 0

        ' 加算明細の社外流出
        For Each tmpRow In ds.Tables("M_HtsB04KasanMeisai").Rows
            ' ※付きは外書
            If NullReplace.NStr(tmpRow("KasanMeisaiShagaiKbn")).IndexOf("※") >= 0 Then
                totalSogakuShagaiKingakuSotogaki += NullReplace.NDec(tmpRow("KasanMeisaiShagaiKingaku"))
            Else
                totalSogakuShagaiKingaku += NullReplace.NDec(tmpRow("KasanMeisaiShagaiKingaku"))
            End If
        Next
        ' 社外流出合計
        MainRow("KasanTotalShagaiKingakuSotogaki") = totalSogakuShagaiKingakuSotogaki
        ' Plain outflow adds the main-row incidental tax, officer pay and entertainment amounts to
        ' the unmarked detail rows.
        MainRow("KasanTotalShagaiKingaku") = totalSogakuShagaiKingaku _
                                           + NullReplace.NDec(MainRow("SonkinSannyuFutaizeiShagaiKingaku")) _
                                           + NullReplace.NDec(MainRow("SonkinFusannyuYakuinKyuyoShagaiKingaku")) _
                                           + NullReplace.NDec(MainRow("SonkinFusannyuKousaihiShagaiKingaku"))

        ' 総額項目更新
        MainRow("EkikinFusannyuForeignSogaku") = NullReplace.NDec(MainRow("EkikinFusannyuForeignShagaiKingaku"))
        ' 総額項目更新
        MainRow("EkikinFusannyuJuzoSogaku") = NullReplace.NDec(MainRow("EkikinFusannyuJuzoShagaiKingaku"))
        ' 総額項目更新
        MainRow("EkikinFusannyuTekikakuGenbutsuSogaku") = NullReplace.NDec(MainRow("EkikinFusannyuTekikakuGenbutsuShagaiKingaku"))
        ' Interim refund is a retained item, so its Sogaku mirrors Ryuho, while carryback refund
        ' mirrors its outflow column.
        MainRow("HojinZeiChukanKampuSogaku") = NullReplace.NDec(MainRow("HojinZeiChukanKampuRyuho"))
        MainRow("KurimodoshiKampuSogaku") = NullReplace.NDec(MainRow("KurimodoshiKampuShagaiKingaku"))

        ' 減算処理
        CalcJiyo(UserContext, ds)
        ' 減算合計額の【総額】各総額項目の和　＋　減算明細データの総額
        Dim GenzanTotalSogaku As Decimal = 0
        For Each tmpRow In ds.Tables("M_HtsB04GenzanMeisai").Rows
            GenzanTotalSogaku += NullReplace.NDec(tmpRow("GenzanMeisaiSogaku"))
        Next
        ' Eight main-row Sogaku items plus the deduction detail Sogaku sum.
        MainRow("GenzanTotalSogaku") = NullReplace.NDec(MainRow("TokininnyoGenkashokyakugakuSogaku")) _
                                     + NullReplace.NDec(MainRow("NozeiJutoJigyoZeiSogaku")) _
                                     + NullReplace.NDec(MainRow("EkikinFusannyuUketorihaitoSogaku")) _
                                     + NullReplace.NDec(MainRow("EkikinFusannyuForeignSogaku")) _
                                     + NullReplace.NDec(MainRow("EkikinFusannyuJuzoSogaku")) _
                                     + NullReplace.NDec(MainRow("EkikinFusannyuTekikakuGenbutsuSogaku")) _
                                     + NullReplace.NDec(MainRow("HojinZeiChukanKampuSogaku")) _
                                     + NullReplace.NDec(MainRow("KurimodoshiKampuSogaku")) _
                                     + GenzanTotalSogaku

        ' 【流保】
        ' 減算合計額の【流保】　各流保項目の和　＋　減算明細データの流保
        Dim GenzanTotalRyuho As Decimal = 0
        For Each tmpRow In ds.Tables("M_HtsB04GenzanMeisai").Rows
            GenzanTotalRyuho += NullReplace.NDec(tmpRow("GenzanMeisaiRyuho"))
        Next
        ' Only depreciation allowance, tax-allowance drawdowns and interim refund count toward
        ' Ryuho; the non-taxable income items are carried as bracketed outflow instead.
        MainRow("GenzanTotalRyuho") = NullReplace.NDec(MainRow("TokininnyoGenkashokyakugakuRyuho")) _
                                    + NullReplace.NDec(MainRow("NozeiJutoJigyoZeiRyuho")) _
                                    + NullReplace.NDec(MainRow("HojinZeiChukanKampuRyuho")) _
                                    + GenzanTotalRyuho


        ' 社外流出(減算)計
        Dim tmpGenzanTotalShagaiKingakuSotogaki As Decimal = 0
        Dim tmpGenzanTotalShagaiKingaku As Decimal = 0

        ' 減算合計額の【社外流出】
        For Each tmpRow In ds.Tables("M_HtsB04GenzanMeisai").Rows
            ' ※付きは外書
            If NullReplace.NStr(tmpRow("GenzanMeisaiShagaiKbn")).IndexOf("※") >= 0 Then
                tmpGenzanTotalShagaiKingakuSotogaki += NullReplace.NDec(tmpRow("GenzanMeisaiShagaiKingaku"))
            Else
                tmpGenzanTotalShagaiKingaku += NullReplace.NDec(tmpRow("GenzanMeisaiShagaiKingaku"))
            End If
        Next

        ' 【外書】
        MainRow("GenzanTotalShagaiKingakuSotogaki") = tmpGenzanTotalShagaiKingakuSotogaki _
                                                    + NullReplace.NDec(MainRow("EkikinFusannyuUketorihaitoShagaiKingaku")) _
                                                    + NullReplace.NDec(MainRow("EkikinFusannyuForeignShagaiKingaku")) _
                                                    + NullReplace.NDec(MainRow("EkikinFusannyuJuzoShagaiKingaku")) _
                                                    + NullReplace.NDec(MainRow("EkikinFusannyuTekikakuGenbutsuShagaiKingaku")) _
                                                    + NullReplace.NDec(MainRow("KurimodoshiKampuShagaiKingaku"))
        ' 社外流出金額 tmpGenzanTotalShagaiKingaku
        MainRow("GenzanTotalShagaiKingaku") = tmpGenzanTotalShagaiKingaku


        ' 仮計の【総額】　当期利益＋加算合計－減算合計
        MainRow("KariTotalSogaku") = NullReplace.NDec(MainRow("TokiriekiSogaku")) + NullReplace.NDec(MainRow("KasanTotalSogaku")) - NullReplace.NDec(MainRow("GenzanTotalSogaku"))
        ' 仮計の【流保】　当期利益＋加算合計－減算合計
        MainRow("KariTotalRyuho") = NullReplace.NDec(MainRow("TokiriekiRyuho")) + NullReplace.NDec(MainRow("KasanTotalRyuho")) - NullReplace.NDec(MainRow("GenzanTotalRyuho"))
        ' 仮計の【社外流出・外書】　加算－減算
        MainRow("KariTotalShagaiKingakuSotogaki") = NullReplace.NDec(MainRow("KasanTotalShagaiKingakuSotogaki")) - NullReplace.NDec(MainRow("GenzanTotalShagaiKingakuSotogaki"))
        ' 仮計の【社外流出】　当期利益の社外流出＋加算－減算
        MainRow("KariTotalShagaiKingaku") = NullReplace.NDec(MainRow("TokiriekiShagaiHaito")) + NullReplace.NDec(MainRow("TokiriekiShagaiOther")) + NullReplace.NDec(MainRow("KasanTotalShagaiKingaku")) - NullReplace.NDec(MainRow("GenzanTotalShagaiKingaku"))

        ' 総額項目更新
        MainRow("OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku") = NullReplace.NDec(MainRow("OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku"))

        ' The same DataSet object that came in is returned, with its M_HtsB04 row changed in
        ' place.
        Return ds

    End Function

End Class
End Namespace
