' Computes the totals of a withholding-tax summary form held in a typed DataSet: one header row in
' M_HtsB06x01 and three detail tables. CalcControl, CalcBeppyo and Calc all route to
' CalcAfter20160101. That method clears the header amount fields whose Kbn flag is False, then
' runs the per-item details, the share-count details and the "other" details with the grand
' totals, in that order. The two detail passes add into the header fields that were just cleared,
' and the last pass sums those header fields, so the order cannot change. All work mutates the
' passed DataSet in place, and each method returns that same instance.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersion("11.1.3")> _
    Public Class HtsB06x01CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 帳票印刷及び計算メイン
        ''' </summary>
        ''' <param name="UserContext">UserContextData</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>DataSet</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            '計算処理
            Call Me.CalcBeppyo(UserContext, ds)

            '処理正常終了時
            Return ds
        End Function

        ''' <summary>
        ''' 帳票計算処理
        ''' </summary>
        ''' <param name="UserContext">UserContextData</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>DataSet</returns>
        ''' <remarks>
        ''' 1.別表六
        ''' </remarks>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            '1.別表六
            ds = Me.CalcAfter20160101(userContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' Same work as CalcBeppyo, but it ignores the returned reference; this is enough because
        ''' CalcAfter20160101 edits the DataSet it was given rather than building a new one.
        ''' </summary>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            Call Me.CalcAfter20160101(userContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 別表六計算処理
        ''' </summary>
        ''' <param name="userContext">UserContextData</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>DataSet</returns>
        ''' <remarks>
        ''' 1.別表六
        ''' </remarks>
        Private Function CalcAfter20160101(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Every pass reads header row 0, so M_HtsB06x01 must hold at least one row or this
            ' throws; any later header rows are never touched.
            Dim dt0 As HtsB06x01Data.M_HtsB06x01Row = DirectCast(ds.Tables("M_HtsB06x01").Rows(0), HtsB06x01Data.M_HtsB06x01Row)

            ' Copies the taxable amount into the deduction column on every run, regardless of any
            ' Kbn flag, so a value entered there by hand is overwritten before the grand total
            ' adds it.
            dt0.KoshasaiYochokinKojoShotokuZei1 = dt0.KoshasaiYochokinKazeiShotokuZei1

            '再来担保等 - 金額列表示区分=false
            If dt0.ReikiHaitoShunyu1Kbn = False Then
                ' Throughout the class a Kbn flag of False means the amount is derived from the
                ' details, and True means the stored value is kept as entered; clearing the
                ' derived fields here must happen before the detail passes, which add onto them.
                dt0.SetReikiHaitoShunyu1Null()
            End If
            If dt0.ReikiHaitoKazeiShotoku1Kbn = False Then
                dt0.SetReikiHaitoKazeiShotoku1Null()
            End If
            If dt0.ReikiHaitoKojoShotoku1Kbn = False Then
                dt0.SetReikiHaitoKojoShotoku1Null()
            End If

            '信託・投資一任運用
            '金額列表示区分=false の場合
            If dt0.ShintakuShuekiShunyu1Kbn = False Then
                dt0.SetShintakuShuekiShunyu1Null()
            End If
            If dt0.ShintakuShuekiKazeiShotoku1Kbn = False Then
                dt0.SetShintakuShuekiKazeiShotoku1Null()
            End If
            If dt0.ShintakuShuekiKojoShotoku1Kbn = False Then
                dt0.SetShintakuShuekiKojoShotoku1Null()
            End If

            '割引債等
            '金額列表示区分=false の場合
            If dt0.WaribikisaiShunyu1Kbn = False Then
                dt0.SetWaribikisaiShunyu1Null()
            End If
            If dt0.WaribikisaiKazeiShotoku1Kbn = False Then
                dt0.SetWaribikisaiKazeiShotoku1Null()
            End If
            If dt0.WaribikisaiKojoShotoku1Kbn = False Then
                dt0.SetWaribikisaiKojoShotoku1Null()
            End If



            '個別計算及び印刷
            ds = Me.KobetuhoAfter20160101(userContext, ds)

            '銘柄別/締結日別計算及び印刷
            ds = Me.MeigarabetsukambenhoAfter20160101(userContext, ds)

            '②その他
            '明細の印刷及び「その他」、「合計」の計算処理
            ds = Me.SonotaAfter20160101(userContext, ds)


            Return ds

        End Function

        ''' <summary>
        ''' 別表五8(11)計算処理 計算処理
        ''' </summary>
        ''' <param name="UserContext">UserContextData</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>DataSet</returns>
        ''' <remarks>
        ''' ④個別法
        ''' </remarks>
        Private Function KobetuhoAfter20160101(ByVal usercontext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Details are taken in MeisaiID order; an empty detail table leaves the header sums as
            ' they were after the reset.
            Dim dt0 As HtsB06x01Data.M_HtsB06x01Row = DirectCast(ds.Tables("M_HtsB06x01").Rows(0), HtsB06x01Data.M_HtsB06x01Row)
            Dim dt11Row() As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow = _
            DirectCast(ds.Tables("M_HtsB06x01KobetsuMeisai").Select("", "MeisaiID ASC"), HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow())

            For Each dr As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow In dt11Row

                ' A zero base month count yields a rate of 0 rather than a division by zero, so
                ' the computed deduction for that row is also 0.
                If dr.CalcBasicTsuki = 0 Then
                    dr.ShoyuKikanRate = 0
                Else
                    ' Rate is held months over base months, rounded up at three places; e.g. 7 of
                    ' 12 months gives 0.5833333333, which becomes 0.584.
                    dr.ShoyuKikanRate = Math.RoundUp(Math.Divide(dr.GamponShoyuTsuki, dr.CalcBasicTsuki, 10), 3)
                End If

                '基づく計算項目（基礎項目がNullの時のみ計算）
                If dr.KojoShotokuZeiKbn = False Then
                    ' Floors the product to whole units; with the 0.584 rate, a taxable amount of
                    ' 10000 gives a deduction of 5840.
                    dr.KojoShotokuZei = Math.RoundDown(dr.KazeiShotokuZei * dr.ShoyuKikanRate, 0)
                End If

                '区分={2=配当所得}の項目は加算する
                '再来担保 - 金額列表示区分=false
                If dr.ShotokuKbn.Equals("2") = True Then
                    ' Each detail is added only into the header column whose flag is False, so a
                    ' hand-entered header column is left alone even when matching details exist;
                    ' details whose ShotokuKbn is not "1", "2" or "3" feed no header column.
                    If dt0.ReikiHaitoShunyu1Kbn = False Then
                        dt0.ReikiHaitoShunyu1 += dr.ShunyuKin
                    End If
                    If dt0.ReikiHaitoKazeiShotoku1Kbn = False Then
                        dt0.ReikiHaitoKazeiShotoku1 += dr.KazeiShotokuZei
                    End If
                    If dt0.ReikiHaitoKojoShotoku1Kbn = False Then
                        dt0.ReikiHaitoKojoShotoku1 += dr.KojoShotokuZei
                    End If
                End If

                '区分={3=投資信託収益分}の項目は加算する
                '信託・投資一任運用 金額列表示区分=false
                If dr.ShotokuKbn.Equals("3") = True Then
                    If dt0.ShintakuShuekiShunyu1Kbn = False Then
                        dt0.ShintakuShuekiShunyu1 += dr.ShunyuKin
                    End If
                    If dt0.ShintakuShuekiKazeiShotoku1Kbn = False Then
                        dt0.ShintakuShuekiKazeiShotoku1 += dr.KazeiShotokuZei
                    End If
                    If dt0.ShintakuShuekiKojoShotoku1Kbn = False Then
                        dt0.ShintakuShuekiKojoShotoku1 += dr.KojoShotokuZei
                    End If
                End If

                '区分={1=割引債等の償還差益}の項目は加算する
                '割引債等 金額列表示区分=false
                If dr.ShotokuKbn.Equals("1") = True Then
                    If dt0.WaribikisaiShunyu1Kbn = False Then
                        dt0.WaribikisaiShunyu1 += dr.ShunyuKin
                    End If
                    If dt0.WaribikisaiKazeiShotoku1Kbn = False Then
                        dt0.WaribikisaiKazeiShotoku1 += dr.KazeiShotokuZei
                    End If
                    If dt0.WaribikisaiKojoShotoku1Kbn = False Then
                        dt0.WaribikisaiKojoShotoku1 += dr.KojoShotokuZei
                    End If
                End If

            Next dr

            Return ds

        End Function

        ''' <summary>
        ''' 別表五8(12)計算処理 計算処理
        ''' </summary>
        ''' <param name="usercontext">UserContextData</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>DataSet</returns>
        ''' <remarks>
        ''' 銘柄別法／締結日別局
        ''' </remarks>
        Private Function MeigarabetsukambenhoAfter20160101(ByVal usercontext As UserContextData, ByVal ds As DataSet) As DataSet

            ' These two flags record whether any row with a non-zero period-end count uses divisor
            ' type 0 (left) or type 1 (right); they decide the print flags applied after the loop.
            Dim PrintDelLineKbnLeftAny As Boolean = False
            Dim PrintDelLineKbnRightAny As Boolean = False
            Dim dt0 As HtsB06x01Data.M_HtsB06x01Row = DirectCast(ds.Tables("M_HtsB06x01").Rows(0), HtsB06x01Data.M_HtsB06x01Row)
            Dim dt12Row() As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow = _
            DirectCast(ds.Tables("M_HtsB06x01KambenMeisai").Select("", "MeisaiID ASC"), HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow())

            For Each iRow As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow In dt12Row

                If iRow.SashihikiGamponTsukiwariKbn = False Then
                    '期末額面株数=0 の場合ブランク表示
                    '期首額面株数<=期末額面株数の場合 ブランク表示
                    If iRow.KimatsuGamponSu = 0 Then
                        ' Both blank cases store 0: no period-end holding, or no increase over the
                        ' period start.
                        iRow.SashihikiGamponTsukiwari = 0
                    ElseIf iRow.KimatsuGamponSu <= iRow.KishuGamponSu Then
                        iRow.SashihikiGamponTsukiwari = 0
                    ElseIf NullReplace.NDec(iRow.TsukiwariKbn) = 0 Then
                        ' TsukiwariKbn 0 halves the increase and 1 divides it by 12; e.g. start
                        ' 1000 and end 2000 gives 500 or 83.3333333333. Any other value leaves the
                        ' stored figure unchanged before the rounding below.
                        iRow.SashihikiGamponTsukiwari = Math.Divide(iRow.KimatsuGamponSu - iRow.KishuGamponSu, 2, 10)
                    ElseIf NullReplace.NDec(iRow.TsukiwariKbn) = 1 Then
                        iRow.SashihikiGamponTsukiwari = Math.Divide(iRow.KimatsuGamponSu - iRow.KishuGamponSu, 12, 10)
                    End If
                    ' Rounds down at three places, so 83.3333333333 becomes 83.333.
                    iRow.SashihikiGamponTsukiwari = Math.RoundDown(iRow.SashihikiGamponTsukiwari, 3)
                End If


                Dim wkRate As Decimal = 0
                If iRow.KimatsuGamponSu = 0 Then
                    ' A zero period-end count gives rate 0, and no increase gives the full rate of
                    ' 1.
                    iRow.ShoyuKikanRate = 0
                ElseIf iRow.KimatsuGamponSu <= iRow.KishuGamponSu Then
                    iRow.ShoyuKikanRate = 1
                Else
                    If NullReplace.NDec(iRow.TsukiwariKbn) = 0 Then
                        ' Rate is (start count plus the divided increase) over the end count,
                        ' rounded up at three places; with start 1000 and end 2000, type 0 gives
                        ' 1500 / 2000 = 0.75 and type 1 gives 1083.3333333333 / 2000, which
                        ' becomes 0.542. A TsukiwariKbn other than 0 or 1 leaves wkRate at 0.
                        wkRate = Math.RoundUp(Math.Divide(iRow.KishuGamponSu + Math.Divide(iRow.KimatsuGamponSu - iRow.KishuGamponSu, 2, 10), iRow.KimatsuGamponSu, 10), 3)
                    ElseIf NullReplace.NDec(iRow.TsukiwariKbn) = 1 Then
                        wkRate = Math.RoundUp(Math.Divide(iRow.KishuGamponSu + Math.Divide(iRow.KimatsuGamponSu - iRow.KishuGamponSu, 12, 10), iRow.KimatsuGamponSu, 10), 3)
                    End If

                    ' Caps the rate at 1, since rounding up can push it to or past 1.
                    If 1 <= wkRate Then
                        iRow.ShoyuKikanRate = 1
                    Else
                        iRow.ShoyuKikanRate = wkRate
                    End If

                End If

                ' Equal counts already give rate 1 above unless both are 0, so in practice this
                ' turns the zero-count rate 0 into 1 when a positive taxable amount is present.
                If 0 < iRow.KazeiShotokuZei AndAlso iRow.KimatsuGamponSu = iRow.KishuGamponSu Then
                    iRow.ShoyuKikanRate = 1
                End If

                ' Rows with a zero period-end count do not affect which column is struck out.
                If Not (iRow.KimatsuGamponSu = 0) AndAlso
                   NullReplace.NDec(iRow.TsukiwariKbn) = 0 Then
                    PrintDelLineKbnLeftAny = True
                End If

                If Not (iRow.KimatsuGamponSu = 0) AndAlso
                   NullReplace.NDec(iRow.TsukiwariKbn) = 1 Then
                    PrintDelLineKbnRightAny = True
                End If

                '基づく計算項目（基礎項目がNullの時のみ計算）
                If iRow.KojoShotokuZeiKbn = False Then
                    ' Uses the rate just settled, so the cap and the zero-count override above
                    ' both flow into the deduction.
                    iRow.KojoShotokuZei = Math.RoundDown(iRow.KazeiShotokuZei * iRow.ShoyuKikanRate, 0)
                End If

                '区分={2=配当所得}の項目は加算する
                '再来担保 金額列表示区分=false
                If iRow.ShotokuKbn.Equals("2") = True Then
                    ' Same routing into the header columns as the per-item pass; both passes add
                    ' into the same fields, so the header holds the combined sum of both detail
                    ' tables.
                    If dt0.ReikiHaitoShunyu1Kbn = False Then
                        dt0.ReikiHaitoShunyu1 += iRow.ShunyuKin
                    End If
                    If dt0.ReikiHaitoKazeiShotoku1Kbn = False Then
                        dt0.ReikiHaitoKazeiShotoku1 += iRow.KazeiShotokuZei
                    End If
                    If dt0.ReikiHaitoKojoShotoku1Kbn = False Then
                        dt0.ReikiHaitoKojoShotoku1 += iRow.KojoShotokuZei
                    End If
                End If

                '区分={3=投資信託収益分}の項目は加算する
                '信託・投資一任運用 金額列表示区分=false
                If iRow.ShotokuKbn.Equals("3") = True Then
                    If dt0.ShintakuShuekiShunyu1Kbn = False Then
                        dt0.ShintakuShuekiShunyu1 += iRow.ShunyuKin
                    End If
                    If dt0.ShintakuShuekiKazeiShotoku1Kbn = False Then
                        dt0.ShintakuShuekiKazeiShotoku1 += iRow.KazeiShotokuZei
                    End If
                    If dt0.ShintakuShuekiKojoShotoku1Kbn = False Then
                        dt0.ShintakuShuekiKojoShotoku1 += iRow.KojoShotokuZei
                    End If
                End If

                '区分={1=割引債等の償還差益}の項目は加算する
                '割引債等 金額列表示区分=false
                If iRow.ShotokuKbn.Equals("1") = True Then
                    If dt0.WaribikisaiShunyu1Kbn = False Then
                        dt0.WaribikisaiShunyu1 += iRow.ShunyuKin
                    End If
                    If dt0.WaribikisaiKazeiShotoku1Kbn = False Then
                        dt0.WaribikisaiKazeiShotoku1 += iRow.KazeiShotokuZei
                    End If
                    If dt0.WaribikisaiKojoShotoku1Kbn = False Then
                        dt0.WaribikisaiKojoShotoku1 += iRow.KojoShotokuZei
                    End If
                End If

            Next iRow


            Dim PrintDelLineKbnLeft As Boolean = False
            ' The left column is struck only when every counted row used type 1, and the right
            ' only when every counted row used type 0; mixed rows, or no counted rows, leave both
            ' flags False.
            If PrintDelLineKbnLeftAny = False And PrintDelLineKbnRightAny = True Then
                PrintDelLineKbnLeft = True
            End If

            Dim PrintDelLineKbnRight As Boolean = False
            If PrintDelLineKbnLeftAny = True And PrintDelLineKbnRightAny = False Then
                PrintDelLineKbnRight = True
            End If

            ' Fetched again after the loop because the flags depend on all rows; each row receives
            ' the same pair, including rows with a zero period-end count.
            Dim drs() As DataRow = ds.Tables("M_HtsB06x01KambenMeisai").Select("", "MeisaiID ASC")
            For Each dr As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow In drs

                '「｜」→右欄に印字する。
                dr.PrintDelLineKbnLeft = PrintDelLineKbnLeft
                '「｜」→左欄に印字する
                dr.PrintDelLineKbnRight = PrintDelLineKbnRight

            Next dr
            Return ds

        End Function

        ''' <summary>
        ''' ②その他計算処理
        ''' </summary>
        ''' <param name="UserContext">UserContextData</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>DataSet</returns>
        ''' <remarks>
        ''' ①その他
        ''' </remarks>
        Private Function SonotaAfter20160101(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Runs last because the grand totals below add header fields filled by the two detail
            ' passes.
            Dim dt0 As HtsB06x01Data.M_HtsB06x01Row = DirectCast(ds.Tables("M_HtsB06x01").Rows(0), HtsB06x01Data.M_HtsB06x01Row)
            Dim dt09Row() As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow = _
            DirectCast(ds.Tables("M_HtsB06x01OtherMeisai").Select("", "MeisaiID ASC"), HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow())

            Dim OtherMeisaiShunyuTotal As Decimal = 0
            Dim OtherShotokuTotal As Decimal = 0

            ' The detail sums are stored in the header on every run, whatever the flags, so they
            ' always reflect the current detail rows; an empty table gives 0.
            For Each dr As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow In dt09Row
                OtherMeisaiShunyuTotal += dr.ShunyuKin
                OtherShotokuTotal += dr.KojoShotokuZei
            Next dr
            '合計のセット
            dt0.OtherMeisaiShunyuTotal1 = OtherMeisaiShunyuTotal
            dt0.OtherShotokuTotal1 = OtherShotokuTotal

            '----フリー入力項目の初期セット----
            'その他 収入金額
            If dt0.OtherShunyu1Kbn = False Then
                ' These three fields take the computed figures only when their flag is False; a
                ' True flag keeps the value entered on the header row.
                dt0.OtherShunyu1 = dt0.OtherMeisaiShunyuTotal1
            End If
            'その他 課税標準所得金額に算入すべき金額
            If dt0.OtherKazeiShotoku1Kbn = False Then
                dt0.OtherKazeiShotoku1 = dt0.OtherShotokuTotal1
            End If
            '源泉徴収税額
            If dt0.OtherKojoShotoku1Kbn = False Then
                dt0.OtherKojoShotoku1 = dt0.OtherKazeiShotoku1
            End If
            '----------------------------------


            '----合計の計算----
            '収入金額
            dt0.ShunyuTotal1 = _
              dt0.KoshasaiYochokinShunyuKin1 _
            + dt0.ReikiHaitoShunyu1 _
            + dt0.ShintakuShuekiShunyu1 _
            + dt0.WaribikisaiShunyu1 _
            + dt0.OtherShunyu1

            '課税標準所得金額に算入すべき金額
            dt0.KazeiShotokuTotal1 = _
              dt0.KoshasaiYochokinKazeiShotokuZei1 _
            + dt0.ReikiHaitoKazeiShotoku1 _
            + dt0.ShintakuShuekiKazeiShotoku1 _
            + dt0.WaribikisaiKazeiShotoku1 _
            + dt0.OtherKazeiShotoku1
            '源泉徴収税額
            dt0.KojoShotokuTotal1 = _
              dt0.KoshasaiYochokinKojoShotokuZei1 _
            + dt0.ReikiHaitoKojoShotoku1 _
            + dt0.ShintakuShuekiKojoShotoku1 _
            + dt0.WaribikisaiKojoShotoku1 _
            + dt0.OtherKojoShotoku1
            '----------------------------------

            Return ds

        End Function

    End Class
End Namespace
