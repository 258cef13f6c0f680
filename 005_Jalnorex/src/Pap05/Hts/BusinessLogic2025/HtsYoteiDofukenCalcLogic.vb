' Computes prefectural interim tax figures for each row of the M_HtsYoteiDofuken table in a
' DataSet. CalcControl and CalcBeppyo run the same pipeline. Each step receives the DataSet
' returned by the step before it: TyukanShihonkinCalc, special-ward rate application,
' HtsY06x04x03CalcLogic.Calc, prefectural rate application, and then Calc. Calc works out
' prior-year tax totals and prorates them by the prior-year month count into the interim
' inhabitant-tax and enterprise-tax amounts. A date-based flag switches the multipliers it uses.
' Calc also reads row 0 of M_HtsBasicInfo and M_HtsChihoBasicInfo, and for code "13" rows also row
' 0 of M_HtsY06x04x03, so those tables need a row whenever they are reached.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' Business logic class for the interim prefectural tax. It holds no fields, so each call
    ''' depends only on the UserContextData and DataSet passed in.
    ''' </summary>
    <ClassVersionAttribute("11.4.0")> _
Public Class HtsYoteiDofukenCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 課税見込標準税率にて、計算を行う
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns>計算後のデータセット</returns>
        ''' <remarks></remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Helper objects are created fresh on every call, so nothing carries over between
            ' calls.
            Dim OtherCalcLogic As New HtsOtherCalcLogic
            Dim htsY06x04x03CalcLogic As HtsY06x04x03CalcLogic
            '課税法人税の計算
            Dim TyukanShihonkin As Decimal
            TyukanShihonkin = OtherCalcLogic.TyukanShihonkinCalc(UserContext, ds)

            '特別区税率の適用
            Dim oZeiritsuInyo As New HtsZeiritsuInyo
            ' The special-ward rates are applied before HtsY06x04x03CalcLogic.Calc runs, so that
            ' calculation sees them. The prefectural rates are applied only after it.
            ds = oZeiritsuInyo.TokubetsukuZeiritsuInyo(UserContext, ds, True)

            '課税の見込の計算

            htsY06x04x03CalcLogic = New HtsY06x04x03CalcLogic()
            ds = htsY06x04x03CalcLogic.Calc(UserContext, ds)

            '道府県税率の適用
            ds = oZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, True)

            ' Calc runs last, so every prorated amount is based on the rates the earlier steps
            ' have just written into the DataSet.
            ds = Calc(UserContext, ds)


            ' Returns the DataSet produced by the final Calc step.
            Return ds
        End Function

        ''' <summary>
        ''' 課税見込標準税率(別表税額利用)にて、計算を行う
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns>計算後のデータセット</returns>
        ''' <remarks></remarks>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Builds the same helper objects as CalcControl and runs the steps below in the same
            ' order.
            Dim OtherCalcLogic As New HtsOtherCalcLogic
            Dim htsY06x04x03CalcLogic As HtsY06x04x03CalcLogic
            '課税法人税の計算
            Dim TyukanShihonkin As Decimal
            TyukanShihonkin = OtherCalcLogic.TyukanShihonkinCalc(UserContext, ds)

            '特別区税率の適用
            Dim oZeiritsuInyo As New HtsZeiritsuInyo
            ds = oZeiritsuInyo.TokubetsukuZeiritsuInyo(UserContext, ds, True)

            '課税の見込の計算

            htsY06x04x03CalcLogic = New HtsY06x04x03CalcLogic()


            ' The order matters here as in CalcControl: M_HtsY06x04x03 must be calculated before
            ' Calc reads its KintowariGaku.
            ds = htsY06x04x03CalcLogic.Calc(UserContext, ds)

            '道府県税率の適用
            ds = oZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, True)

            ' The prefectural rates set just above feed the per-row calculation in Calc.
            ds = Calc(UserContext, ds)


            ' Returns the DataSet after the whole sequence has run.
            Return ds
        End Function

        ''' <summary>
        ''' 中間納付税額の計算を行う
        ''' </summary>
        ''' <param name="UserContext">ログインユーザー情報</param>
        ''' <param name="ds">中間納付計算のデータセット</param>
        ''' <returns>計算した課税見込標準税率計算のデータセット</returns>
    ''' <remarks></remarks>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '標準税率計算
            '地方法人税課税見込標準税率計算の記述を参考にする

            Dim dtIndex As Integer = 0    '項目数(カウント用)
            ' Set again for every row. A row's own ZennendoFrom decides which multipliers that row
            ' gets.
            Dim Flg As Boolean

            ' Walks every row of M_HtsYoteiDofuken starting at index 0. If the table is empty,
            ' nothing is written and the DataSet comes back unchanged.
            For i As Integer = dtIndex To ds.Tables("M_HtsYoteiDofuken").Rows.Count - 1

                ' Values written earlier in this block are read later in the same pass, so
                ' statement order matters. For example, ZennenMeisaiNoufuHojinzei feeds
                ' ZennenMeisaiSashihikiHojinzeigaku, which then feeds TominzeiZennenHojinwari.
                With ds.Tables("M_HtsYoteiDofuken").Rows(i)

                    ' AndAlso short-circuits, so DateValue is never given a DBNull ZennendoFrom. A
                    ' non-null value must still parse as a date, or the conversion throws.
                    If DateValue("2019/10/01") <= UserContext.Komonsaki.FromJigyoNendo _
                        AndAlso Not IsDBNull(.Item("ZennendoFrom")) _
                        AndAlso DateValue(NStr(.Item("ZennendoFrom"))) <= DateValue("2019/09/30") Then
                        ' True only when the client's FromJigyoNendo is on or after the first
                        ' boundary date and the prior year started on or before the second. This
                        ' flag selects the 1.9, 6.3 and 2.3 multipliers further down.
                        Flg = True
                    Else
                        ' A null ZennendoFrom or a later-starting prior year also lands here,
                        ' which selects the plain multiple-of-6 formulas.
                        Flg = False
                    End If

                    '計算式と参照先
                    '(1)前年度実績_国税_法人税割納付税額
                    '＝ZennenMeisaiHojinzeiWarigaku(直接入力)
                    '－ZennenMeisaiTodofukenKifuKojoGaku(直接入力)
                    '－ZennenMeisaiForeignShotokuKojoGaku(直接入力)
                    '－ZennenMeisaiGaikokuHojinKojo(直接入力)
                    '－ZennenMeisaiKasouKeiri(直接入力)
                    '－ZennenMeisaiSozeiJoyaku(直接入力)

                    If NBool(.Item("ZennenMeisaiNoufuHojinzeiKbn")) = False Then

                        ' Recomputed only when ZennenMeisaiNoufuHojinzeiKbn is false. When it is
                        ' true, the stored value is kept as a manual entry, and step (7) still
                        ' subtracts lease tax from it.
                        .Item("ZennenMeisaiNoufuHojinzei") = NDec(.Item("ZennenMeisaiHojinzeiWarigaku")) _
                                                              - NDec(.Item("ZennenMeisaiTodofukenKifuKojoGaku")) _
                                                              - NDec(.Item("ZennenMeisaiForeignShotokuKojoGaku")) _
                                                              - NDec(.Item("ZennenMeisaiGaikokuHojinKojo")) _
                                                              - NDec(.Item("ZennenMeisaiKasouKeiri")) _
                                                              - NDec(.Item("ZennenMeisaiSozeiJoyaku"))

                    End If


                    '(7)前年度実績_国税_法人税(差引法人税割額)
                    '＝ZennenMeisaiNoufuHojinzei(計算式(1))
                    '－ZennenMeisaiLeaseHojinzei(直接入力)
                    .Item("ZennenMeisaiSashihikiHojinzeigaku") = NDec(.Item("ZennenMeisaiNoufuHojinzei")) _
                                                                - NDec(.Item("ZennenMeisaiLeaseHojinzei"))


                    '(8)前年度実績_地方税_法人税(付加価値割額)(税額)
                    '基本計算
                    '税額=付加価値割(課税金額)*税率%/100【切捨TABLE利用】
                    '＝ZennenFukakachiwariKazei(集計結果)
                    '*ZennenFukakachiwariZeiritsu(直接入力)
                    '/100【切捨TABLE利用】
                    .Item("ZennenFukakachiwariZeigaku") = RoundDown(Divide(NDec(.Item("ZennenFukakachiwariKazei")) _
                                                                            * NDec(.Item("ZennenFukakachiwariZeiritsu")), 100, 10), Math.enm100)

                    '(9)前年度実績_地方税_法人税(資本割額)(税額)
                    '基本計算
                    '税額=資本割(課税金額)*税率％/100【切捨TABLE利用】
                    '＝ZennenShihonwariKazei(集計結果)
                    '*ZennenShihonwariZeiritsu(直接入力)
                    '/100【切捨TABLE利用】
                    .Item("ZennenShihonwariZeigaku") = RoundDown(Divide(NDec(.Item("ZennenShihonwariKazei")) _
                                                                        * NDec(.Item("ZennenShihonwariZeiritsu")), 100, 10), Math.enm100)

                    '(10)前年度実績_地方税_法人税(収入割額)(税額)
                    '基本計算
                    '税額=収入割(課税金額)*税率％/100【切捨TABLE利用】
                    '＝ZennenShunyuwariKazei(集計結果)
                    '*ZennenShunyuwariZeiritsu(直接入力)
                    '/100【切捨TABLE利用】
                    .Item("ZennenShunyuwariZeigaku") = RoundDown(Divide(NDec(.Item("ZennenShunyuwariKazei")) _
                                                                        * NDec(.Item("ZennenShunyuwariZeiritsu")), 100, 10), Math.enm100)


                    '(11)前年度実績_地方税_事業税額小計
                    '＝ShotokuKingakuZeigaku
                    '＋ZennenFukakachiwariZeigaku(計算式(8))
                    '＋ZennenShihonwariZeigaku(計算式(9))
                    '＋ZennenShunyuwariZeigaku(計算式(10))

                    .Item("ZennenTotalJigyozei") = NDec(.Item("ShotokuKingakuZeigaku")) _
                                                 + NDec(.Item("ZennenFukakachiwariZeigaku")) _
                                                 + NDec(.Item("ZennenShihonwariZeigaku")) _
                                                 + NDec(.Item("ZennenShunyuwariZeigaku"))


                    '(12)前年度実績_地方税_事業税額(税額)
                    '＝ZennenTotalJigyozei(計算式(11))
                    '－ZennenJigyoTokuteiKifuKojoGaku(直接入力)
                    '－ZennenKasouKeiri(直接入力)
                    '－ZennenSozeiJoyaku(直接入力)
                    .Item("ZennenNofuJigyozei") = NDec(.Item("ZennenTotalJigyozei")) _
                                                  - NDec(.Item("ZennenJigyoTokuteiKifuKojoGaku")) _
                                                  - NDec(.Item("ZennenKasouKeiri")) _
                                                  - NDec(.Item("ZennenSozeiJoyaku"))

                    '1-2.前年度実績_地方法人税
                    '(1)前年度実績_地方法人税_所得割額(金額)
                    '基本計算
                    '所得割額=所得割(課税標準額)*税率/100【切捨TABLE利用】
                    '＝ShotokuwariKazei(集計結果)
                    '*ShotokuwariZeiritsu(直接入力)
                    '/100【切捨TABLE利用】
                    .Item("ShotokuwariZeigaku") = RoundDown(Divide(NDec(.Item("ShotokuwariKazei")) _
                                                                    * NDec(.Item("ShotokuwariZeiritsu")), 100, 10), Math.enm100)

                    '(2)前年度実績_地方法人税_収入割額(金額)
                    '基本計算
                    '収入割額=収入割(課税標準額)*税率/100【切捨TABLE利用】
                    '＝ShunyuwariKazei(集計結果)
                    '*ShunyuwariZeiritsu(直接入力)
                    '/100【切捨TABLE利用】
                    .Item("ShunyuwariZeigaku") = RoundDown(Divide(NDec(.Item("ShunyuwariKazei")) _
                                                                    * NDec(.Item("ShunyuwariZeiritsu")), 100, 10), Math.enm100)

                    '(3)前年度実績_地方法人税_税額計
                    '＝ShotokuwariZeigaku(計算式(1))
                    '+ShunyuwariZeigaku(計算式(2))
                    .Item("TotalChihoHojin") = NDec(.Item("ShotokuwariZeigaku")) _
                                                + NDec(.Item("ShunyuwariZeigaku"))

                    '(4)前年度実績_地方法人税_納付税額(金額)
                    '＝TotalChihoHojin(計算式(3))
                    '－KasokeiriKojogaku(直接入力)
                    '－SozeiKojogaku(直接入力)
                    .Item("NofuChihoHojin") = NDec(.Item("TotalChihoHojin")) _
                                                - NDec(.Item("KasokeiriKojogaku")) _
                                                - NDec(.Item("SozeiKojogaku"))

                    '1-3.都民税
                    '(1)前年度法人税割額
                    '＝ZennenMeisaiSashihikiHojinzeigaku【切捨TABLE利用】

                    .Item("TominzeiZennenHojinwari") = RoundDown( _
                                                                  NDec(.Item("ZennenMeisaiSashihikiHojinzeigaku")) _
                                                                  , Math.enm100)

                    '月数
                    Dim Tsukisu As Integer
                    ' The prior-year month count is the divisor for every proration below. Each
                    ' proration checks it for zero first, so no division by zero can happen.
                    Tsukisu = NInt(.Item("ZenTsukisu"))



                    '予定申告額=前年度法人税割額/月数*6【切捨TABLE利用】
                    If NBool(.Item("TominzeiYoteiShinkokuKbn")) = False Then
                        '月数が0の場合
                        If Tsukisu = 0 Then
                            ' With a zero month count the amount is forced to 0 rather than
                            ' divided.
                            .Item("TominzeiYoteiShinkoku") = 0D
                        Else

                            '前年度開始日が2019/09/30以前（Flg = True）の場合、計算式を変更する
                            If Flg = True Then
                                ' Here the multiplication comes before Divide. Example: prior-year
                                ' amount 1,200,000 and 12 months gives 1,200,000 × 1.9 / 12 =
                                ' 190,000 before RoundDown.
                                .Item("TominzeiYoteiShinkoku") = RoundDown(Divide(NDec(.Item("TominzeiZennenHojinwari")) * 1.9D, Tsukisu, 10), Math.enm100)
                            Else
                                ' Same order with 6 as the multiplier. The example above gives
                                ' 1,200,000 × 6 / 12 = 600,000. When TominzeiYoteiShinkokuKbn is
                                ' true, none of this runs and the stored amount is used by the
                                ' payment steps that follow.
                                .Item("TominzeiYoteiShinkoku") = RoundDown(Divide(NDec(.Item("TominzeiZennenHojinwari")) * 6, Tsukisu, 10), Math.enm100)
                            End If

                        End If
                    End If

                    '修正済額【切捨TABLE利用】
                    .Item("TominzeiShuseiToukiHojinzei") = RoundDown(NDec(.Item("TominzeiShuseiToukiHojinzei")), Math.enm100)

                    '法人税割納付額=予定申告額－修正済額【切捨TABLE利用】
                    .Item("TominzeiNoufuHojinzei") = RoundDown( _
                                                                NDec(.Item("TominzeiYoteiShinkoku")) _
                                                                - NDec(.Item("TominzeiShuseiToukiHojinzei")) _
                                                            , Math.enm100)

                    '都道府県が東京都の場合、均等割額が入力済であればその額を利用する
                    If NStr(.Item("TodofukenCode")) = "13" Then
                        ' For code "13" rows, a positive KintowariGaku from the M_HtsY06x04x03
                        ' calculation takes precedence. A zero or negative value falls back to the
                        ' monthly proration.
                        If NDec(ds.Tables("M_HtsY06x04x03").Rows(0).Item("KintowariGaku")) > 0 Then
                            ' The figure from the other table is only truncated here, not
                            ' prorated.
                            .Item("TominzeiKintowariKingaku") = RoundDown( _
                                                                      NDec(ds.Tables("M_HtsY06x04x03").Rows(0).Item("KintowariGaku")) _
                                                                      , Math.enm100)
                        Else
                            ' The per-rate flat amount is scaled by months over 12. Example:
                            ' 70,000 × 6 / 12 = 35,000. The result is then added to
                            ' TominzeiNoufuHojinzei to give TominzeiNoufuGaku.
                            .Item("TominzeiKintowariKingaku") = RoundDown( _
                                                                  Divide( _
                                                                         NDec(.Item("TominzeiKintowariCalc")) _
                                                                         * NDec(.Item("TominzeiKintowariTsukisu")), 12, 10) _
                                                                    , Math.enm100)
                        End If

                    Else
                        ' Rows with any other prefecture code always use the month-over-12
                        ' proration, whatever KintowariGaku holds.
                        .Item("TominzeiKintowariKingaku") = RoundDown( _
                                                              Divide( _
                                                                     NDec(.Item("TominzeiKintowariCalc")) _
                                                                     * NDec(.Item("TominzeiKintowariTsukisu")), 12, 10) _
                                                                , Math.enm100)
                    End If

                    '納付額計=法人税割納付額+均等割額【切捨TABLE利用】
                    .Item("TominzeiNoufuGaku") = RoundDown( _
                                                            NDec(.Item("TominzeiNoufuHojinzei")) _
                                                            + NDec(.Item("TominzeiKintowariKingaku")) _
                                                        , Math.enm100)


                    '１-４．事業税
                    '(1)当年度見込_事業税_所得割額(金額)
                    '基本計算
                    '所得割額=前年度納付税額/月数*6【切捨TABLE利用】
                    If Flg = True Then

                        ' JigyoZeigaku copies the prior-year enterprise tax from step (12). In
                        ' this branch it is the base for ChihoHojinzeiTokubetsuzeigaku below.
                        .Item("JigyoZeigaku") = NDec(.Item("ZennenNofuJigyozei"))
                        ' Each share below is recalculated only while its Kbn flag is false. When
                        ' the flag is true, the stored amount is kept and still goes into
                        ' YoteiShinkokuZeigaku.
                        If NBool(.Item("ShotokuWarigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0 instead of a division.
                                .Item("ShotokuWarigaku") = 0D
                                '月数が0以外の場合
                            Else

                                ' Here Divide comes first and the quotient is multiplied by 6.3.
                                ' Example: 1,200,000 / 12 = 100,000, and 100,000 × 6.3 = 630,000
                                ' before RoundDown.
                                .Item("ShotokuWarigaku") = RoundDown(Divide(NDec(.Item("ZennenNofuJigyozeiShotoku")), Tsukisu, 10) * 6.3D, Math.enm100)

                            End If
                        End If

                        '(2)当年度見込_事業税_付加価値割額(金額)
                        If NBool(.Item("FukakachiWarigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0, as for the income share.
                                .Item("FukakachiWarigaku") = 0D
                                '月数が0以外の場合
                            Else

                                ' Uses the same divide-then-×6.3 pattern on the prior-year
                                ' added-value share.
                                .Item("FukakachiWarigaku") = RoundDown(Divide(NDec(.Item("ZennenNofuJigyozeiFukakachi")), Tsukisu, 10) * 6.3D, Math.enm100)

                            End If
                        End If

                        '(3)当年度見込_事業税_資本割額(金額)
                        If NBool(.Item("ShihonWarigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0.
                                .Item("ShihonWarigaku") = 0D
                                '月数が0以外の場合
                            Else

                                ' Uses the same divide-then-×6.3 pattern on the prior-year capital
                                ' share.
                                .Item("ShihonWarigaku") = RoundDown(Divide(NDec(.Item("ZennenNofuJigyozeiShihon")), Tsukisu, 10) * 6.3D, Math.enm100)

                            End If
                        End If

                        '(4)当年度見込_事業税_収入割額(金額)
                        If NBool(.Item("ShunyuWarigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0. The line that follows applies
                                ' divide-then-×6.3 to the revenue share.
                                .Item("ShunyuWarigaku") = 0D
                            Else
                                '月数が0以外の場合
                                .Item("ShunyuWarigaku") = RoundDown(Divide(NDec(.Item("ZennenNofuJigyozeiShunyu")), Tsukisu, 10) * 6.3D, Math.enm100)
                            End If
                        End If

                        '(5)前事業年度の地方法人特別税
                        .Item("ZenJigyonendoChihozeiTokubetsu") = NDec(.Item("NofuChihoHojin"))

                        '地方法人特別税額
                        If NBool(.Item("ChihoHojinzeiTokubetsuzeigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0. The line that follows bases the
                                ' amount on JigyoZeigaku rather than
                                ' ZenJigyonendoChihozeiTokubetsu, multiplied by 2.3. Example:
                                ' 1,200,000 / 12 × 2.3 = 230,000.
                                .Item("ChihoHojinzeiTokubetsuzeigaku") = 0D

                            Else
                                '月数が0以外の場合
                                .Item("ChihoHojinzeiTokubetsuzeigaku") = RoundDown(Divide(NDec(.Item("JigyoZeigaku")), Tsukisu, 10) * 2.3D, Math.enm100)

                            End If
                        End If

                    Else

                        ' In this branch JigyoZeigaku is filled in, but none of the prorations
                        ' below read it.
                        .Item("JigyoZeigaku") = NDec(.Item("ZennenNofuJigyozei"))
                        ' The same Kbn gating applies as in the other branch, but each share is
                        ' multiplied by 6 instead of 6.3.
                        If NBool(.Item("ShotokuWarigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0.
                                .Item("ShotokuWarigaku") = 0
                                '月数が0以外の場合
                            Else

                                ' Example: 1,200,000 / 12 × 6 = 600,000 before RoundDown.
                                .Item("ShotokuWarigaku") = RoundDown(Divide(NDec(.Item("ZennenNofuJigyozeiShotoku")), Tsukisu, 10) * 6, Math.enm100)

                            End If
                        End If

                        '(2)当年度見込_事業税_付加価値割額(金額)
                        If NBool(.Item("FukakachiWarigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0.
                                .Item("FukakachiWarigaku") = 0
                                '月数が0以外の場合
                            Else

                                ' Divide then ×6, applied to the added-value share.
                                .Item("FukakachiWarigaku") = RoundDown(Divide(NDec(.Item("ZennenNofuJigyozeiFukakachi")), Tsukisu, 10) * 6, Math.enm100)

                            End If
                        End If

                        '(3)当年度見込_事業税_資本割額(金額)
                        If NBool(.Item("ShihonWarigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0.
                                .Item("ShihonWarigaku") = 0
                                '月数が0以外の場合
                            Else

                                ' Divide then ×6, applied to the capital share.
                                .Item("ShihonWarigaku") = RoundDown(Divide(NDec(.Item("ZennenNofuJigyozeiShihon")), Tsukisu, 10) * 6, Math.enm100)

                            End If
                        End If

                        '(4)当年度見込_事業税_収入割額(金額)
                        If NBool(.Item("ShunyuWarigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0. The next line applies
                                ' divide-then-×6 to the revenue share.
                                .Item("ShunyuWarigaku") = 0
                            Else
                                '月数が0以外の場合
                                .Item("ShunyuWarigaku") = RoundDown(Divide(NDec(.Item("ZennenNofuJigyozeiShunyu")), Tsukisu, 10) * 6, Math.enm100)
                            End If
                        End If

                        '(5)前事業年度の地方法人特別税
                        .Item("ZenJigyonendoChihozeiTokubetsu") = NDec(.Item("NofuChihoHojin"))

                        '地方法人特別税額=前事業年度の地方法人特別税/月数*6【切捨TABLE】
                        If NBool(.Item("ChihoHojinzeiTokubetsuzeigakuKbn")) = False Then
                            '月数が0の場合
                            If Tsukisu = 0 Then
                                ' A zero month count yields 0. Otherwise the base is
                                ' ZenJigyonendoChihozeiTokubetsu, which is NofuChihoHojin copied
                                ' just above, divided by the months and multiplied by 6. The five
                                ' amounts are then summed into YoteiShinkokuZeigaku, and
                                ' NoufuJigyozeigaku is that sum less ShuseiJigyozeigaku.
                                .Item("ChihoHojinzeiTokubetsuzeigaku") = 0

                            Else
                                '月数が0以外の場合
                                .Item("ChihoHojinzeiTokubetsuzeigaku") = RoundDown(Divide(NDec(.Item("ZenJigyonendoChihozeiTokubetsu")), Tsukisu, 10) * 6, Math.enm100)

                            End If
                        End If

                    End If

                    '２．予定申告税額
                    '＝所得割額+付加価値割額+資本割額+収入割額+地方法人特別税額
                    .Item("YoteiShinkokuZeigaku") = NDec(.Item("ShotokuWarigaku")) _
                                                     + NDec(.Item("FukakachiWarigaku")) _
                                                     + NDec(.Item("ShihonWarigaku")) _
                                                     + NDec(.Item("ShunyuWarigaku")) _
                                                     + NDec(.Item("ChihoHojinzeiTokubetsuzeigaku"))

                    '４．納付すべき事業税額
                    '＝予定申告税額－修正事業税額【切捨TABLE利用】
                    .Item("NoufuJigyozeigaku") = RoundDown(NDec(.Item("YoteiShinkokuZeigaku")) _
                                                            - NDec(.Item("ShuseiJigyozeigaku")), Math.enm100)

                    '法15条の4の税額
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "1" _
                        AndAlso NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) <> "0" _
                        AndAlso NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ChoshuYuyoTekiyoKbn")) _
                        AndAlso NDec(.Item("TominzeiNoufuHojinzei")) + NDec(.Item("NoufuJigyozeigaku")) > 0 Then
                        .Item("Ho15no4Zeigaku") = NDec(.Item("TominzeiNoufuHojinzei")) _
                                                  + NDec(.Item("NoufuJigyozeigaku"))
                    Else
                        ' In every other case, including a zero or negative combined payment, the
                        ' value is cleared to 0.
                        .Item("Ho15no4Zeigaku") = 0D
                    End If

        End With
            Next

        ' Returns the same DataSet it received. The rows were updated in place.
        Return ds
    End Function


End Class

End Namespace
