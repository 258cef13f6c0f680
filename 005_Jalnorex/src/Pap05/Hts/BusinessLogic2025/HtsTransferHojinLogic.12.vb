' Resets rows in the schedule tables of a HtsTransferHojinLogicResultData: most amounts are set to
' null and Kbn flags to False, and some values are first copied into comparison or carried-in
' fields. Single-row tables are changed only at index 0, after a Count check, while detail tables
' are walked row by row. The two carry-over detail routines (C07x02 and C07x02x01) follow the same
' steps. They move next-period carryover into the carried-in field, then clear or move rows 0 to 5
' by the period of the matching HtsB06x03 detail row, close one gap by shifting rows up, and
' reload row 5 from the header table. They read class state (Komon, MyUserContext.JimushoID,
' NewNaibuID, mBeforeTransData and mZurashiMaeMesaiData), which must be set before they run.
Option Strict On
Option Explicit On


Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Type
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common.Data


Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsTransferHojinLogic



        ''' <summary>
        ''' Resets every comparison-schedule row: capital, employee counts, the Tekiyo,
        ''' ZenJigyoNendo, Tokutei and Hikazei amounts are nulled and every flag goes to False. An
        ''' empty table returns at once.
        ''' </summary>
        Private Sub ClearHtsC06x05x06x03(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Count = 0 Then
                Exit Sub
            End If

            For Each row In transdata.HtsC06x05x06x03Data.M_HtsC06x05x06x03
                row.SetKimatsuShihonkinGakuNull()
                row.SetKimatsuJughoinSuNull()
                row.KeizokuKoyoshaKyuyoShikyuZokaRateKbn = False
                row.KoyoshaKyuyoShikyuZokaRateKbn = False
                ' The comparison period, and further down the ZenJigyoNendo period, are both set
                ' to Komon's own From and To dates, not to a shifted period.
                row.HikakuJigyoNendoFrom = Komon.FromJigyoNendo
                row.HikakuJigyoNendoTo = Komon.ToJigyoNendo
                row.SetHikakuKokunaiKyuyoShikyuGakuSotoNull()
                row.SetHikakuKyuyoShiharaiKinGakuSotoNull()
                row.SetHikakuKoyoAnteiJoseiKingakuSotoNull()
                ' These three copies must come before the Set...Null calls below that clear
                ' KokunaiKoyoshaKyuyoGaku, KyuyoShiharaiKinGaku and KoyoAnteiJoseiKingaku. In any
                ' other order they would read fields that are already null.
                row.HikakuKokunaiKyuyoShikyuGaku = row.KokunaiKoyoshaKyuyoGaku
                row.HikakuKyuyoShiharaiKinGaku = row.KyuyoShiharaiKinGaku
                row.HikakuKoyoAnteiJoseiKingaku = row.KoyoAnteiJoseiKingaku
                ' The month count is the class member JigyoNendoTsukiRoundUp, so every row gets
                ' the same value.
                row.HikakuJigyoTsukisu = JigyoNendoTsukiRoundUp
                row.HikakuKoyoshaKyuyoGakuKbn = False
                row.KeizokuKoyoshaHikakuKyuyoGakuKbn = False
                row.SetKokunaiKoyoshaKyuyoGakuNull()
                row.SetKyuyoShiharaiKinGakuNull()
                row.SetKoyoAnteiJoseiKingakuNull()
                row.SetTekiyoKoyoshaKyuyoShikyuGakuNull()
                row.SetTekiyoKyuyoTashaShiharaiGakuNull()
                row.SetTekiyoKoyoAnteiJoseiGakuNull()
                row.ZenJigyoNendoJigyoNendoFrom = Komon.FromJigyoNendo
                row.ZenJigyoNendoJigyoNendoTo = Komon.ToJigyoNendo
                row.SetZenJigyoNendoKoyoshaKyuyoShikyuGakuNull()
                row.SetZenJigyoNendoKyuyoTashaShiharaiGakuNull()
                row.SetZenJigyoNendoKoyoAnteiJoseiGakuNull()
                row.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = False
                ' The Tokutei period dates, amounts and month count are left null rather than
                ' filled from the current period.
                row.SetTokuteiKikanJigyoNendoFromNull()
                row.SetTokuteiKikanJigyoNendoToNull()
                row.SetTokuteiKoyoshaKyuyoShikyuGakuNull()
                row.SetTokuteiKyuyoTashaShiharaiGakuNull()
                row.SetTokuteiKoyoAnteiJoseiGakuNull()
                row.SetTokuteiKikanJigyoNendoTsukisuNull()
                row.SetHikazeiShotokukazeiJigyogakuNull()
                row.SetHikazeiShunyukazeiJigyogakuNull()
                row.HikazeiKojogakuKbn = False
                row.SetHikazeiShotokukazeiJyugyoshasuNull()
                row.SetHikazeiShunyukazeiJyugyoshasuNull()
                row.SetHikazeiJyugyoshasuNull()
                row.FukakachiKojogakuKbn = False
            Next
        End Sub

        ''' <summary>
        ''' Only the first row is reset; the Count check keeps index 0 from being read on an empty
        ''' table.
        ''' </summary>
        Private Sub ClearHtsC06x06(ByVal transData As HtsTransferHojinLogicResultData)
            If transData.HtsC06x06Data.M_HtsC06x06.Count = 0 Then
                Exit Sub
            End If
            With transData.HtsC06x06Data.M_HtsC06x06(0)
                .SetFusoku9Jo8KoKojogakuNull()
                .SetFusoku9Jo8KoKojogakuShunyuKingakuOnlyNull()
                .SetFusoku9Jo10KoKojogakuNull()
                .SetFusoku9Jo19KoKojogakuNull()
                .SetFusoku9Jo20KoKojogakuNull()
                .SetFusoku9Jo21KoKojogakuNull()
                .SetFusoku9Jo22KoKojogakuNull()
                .SetFusoku9Jo24KoKojogakuNull()
            End With
        End Sub

        ''' <summary>
        ''' Nulls Kingaku on every income detail row and leaves the other columns as they are.
        ''' </summary>
        Private Sub ClearHtsC06x06ShunyuMeisai(ByVal transData As HtsTransferHojinLogicResultData)

            If transData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Count = 0 Then
                Exit Sub
            End If

            For Each row In transData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai
                row.SetKingakuNull()
            Next

        End Sub

        ''' <summary>
        ''' Nulls Kingaku on every deduction detail row and leaves the other columns as they are.
        ''' </summary>
        Private Sub ClearHtsC06x06KojoMeisai(ByVal transData As HtsTransferHojinLogicResultData)

            If transData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Count = 0 Then
                Exit Sub
            End If

            For Each row In transData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai
                row.SetKingakuNull()
            Next

        End Sub

        ''' <summary>
        ''' Clears the six flags of the single header row; the amounts themselves are kept.
        ''' </summary>
        Private Sub ClearHtsC07x02(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsC07x02Data.M_HtsC07x02.Count = 0 Then
                Exit Sub
            End If
            With transdata.HtsC07x02Data.M_HtsC07x02(0)
                .TokiHojinzeiWarigakuJodanKbn = False
                .TokiHojinzeiWarigakuGedanKbn = False
                .YokukiKurikoshigakuTokiJodanKbn = False
                .YokukiKurikoshigakuTokiGedanKbn = False
                .SpecialTodofukenHojinzeiWarigakuKbn = False
                .SpecialShichosonHojinzeiWarigakuKbn = False
            End With
        End Sub

        ''' <summary>
        ''' Rebuilds the six carry-over rows, MeisaiID 0 to 5, for the current JimushoID and
        ''' NewNaibuID. Next-period amounts become carried-in amounts, rows whose period is too old
        ''' are cleared, rows from the oldest kept year move to row 0, one gap is closed, and row 5
        ''' is loaded from the header. The order of the steps matters, because each step reads what
        ''' the one before it left.
        ''' </summary>
        Private Sub ClearHtsC07x02Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            Dim i As Integer

            Dim fromjigyonenden4th As Date
            Dim fromjigyonenden5th As Date

            Dim rowZenC07x02Row As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow
            Dim rowC07x02 As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow
            Dim rowB06x03 As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
            Dim rowZenB06x03 As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
            Dim rowC07x02Data As HtsC07x02Data.M_HtsC07x02Row

            Dim nextFromJigyoNendo As Date

            '前提
            'WARNING:INDEX5は獲得出来ていない分
            'Page使用変数の初期化
            For Each row In transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai
                ' Runs on every row, rows 0 and 5 included, so the later Move calls carry the
                ' carried-in values. The next-period fields are empty once this loop ends.
                row.DofukenKojoMisaiGaikokuzei = row.DofukenYokukiKurikoshigaku
                row.SetDofukenYokukiKurikoshigakuNull()
                row.ShichosonKojoMisaiGaikokuzei = row.ShichosonYokukiKurikoshigaku
                row.SetShichosonYokukiKurikoshigakuNull()
            Next

            ' The FromJigyoNendo returned by TsukisuUtil.JigyoNendoCalc for Komon.ToJigyoNendo and
            ' 12; the two bounds below sit three and two years before it.
            nextFromJigyoNendo = Framework.Library.TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).FromJigyoNendo

            ' For a next start D, rows dated before D minus three years are cleared and rows from
            ' D minus three years up to D minus two years go to row 0. Rows dated D minus two
            ' years or later stay where they are.
            fromjigyonenden4th = nextFromJigyoNendo.AddYears(-3)
            fromjigyonenden5th = nextFromJigyoNendo.AddYears(-2)

            ' Row 0 is emptied first so it can receive a moved row in step 5-3. Every Find result
            ' is used without a Nothing check, so rows with MeisaiID 0 to 5 must exist.
            rowC07x02 = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 0)
            Call ClearC07x02MeisaiRow(rowC07x02)

            'Step05_処理番号5-2
            For i = 1 To 5
                rowC07x02 = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)
                ' The HtsB06x03 detail row at position i in mBeforeTransData gives the period for
                ' carry-over row i, so that table needs at least six rows.
                rowB06x03 = mBeforeTransData.HtsB06x03MeisaiData.M_HtsB06x03Meisai(i)
                ' A missing start date counts as expired, so the row is cleared. OrElse keeps
                ' JigyoNendoFrom from being compared when it is null.
                If rowB06x03.IsJigyoNendoFromNull OrElse rowB06x03.JigyoNendoFrom < fromjigyonenden4th Then
                    Call ClearC07x02MeisaiRow(rowC07x02)
                End If
            Next

            'Step05_処理番号5-3
            rowZenC07x02Row = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 0)
            For i = 1 To 5
                rowC07x02 = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)
                rowB06x03 = mBeforeTransData.HtsB06x03MeisaiData.M_HtsB06x03Meisai(i)

                ' The null test comes first so that AndAlso stops before a null JigyoNendoFrom is
                ' read. A row that moves is left empty at its old position.
                If Not rowB06x03.IsJigyoNendoFromNull AndAlso fromjigyonenden4th <= rowB06x03.JigyoNendoFrom AndAlso rowB06x03.JigyoNendoFrom < fromjigyonenden5th Then
                    Call MoveC07x02MeisaiRow(rowC07x02, rowZenC07x02Row)
                End If
            Next

            'Step05_処理番号5-4（事業年度期間の繰上）
            'NOTE: 前年度事業年度に「欠」がある場合は4つ繰上
            For i = 2 To 5
                ' Step 5-4 reads positions i-1 and i of mZurashiMaeMesaiData, not
                ' mBeforeTransData. It looks for the first place where position i-1 has neither
                ' From nor To but position i has both.
                rowZenC07x02Row = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i - 1)
                rowC07x02 = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)

                rowZenB06x03 = mZurashiMaeMesaiData.M_HtsB06x03Meisai(i)
                rowB06x03 = mZurashiMaeMesaiData.M_HtsB06x03Meisai(i - 1)

                If rowB06x03.IsJigyoNendoFromNull AndAlso rowB06x03.IsJigyoNendoToNull _
                     AndAlso Not rowZenB06x03.IsJigyoNendoFromNull AndAlso Not rowZenB06x03.IsJigyoNendoToNull Then
                    ' Each row from i to 5 moves up one place. For example, if position 1 is empty
                    ' and position 2 is dated, rows 2, 3, 4 and 5 move to 1, 2, 3 and 4, and row 5
                    ' is cleared by its own move.
                    For m As Integer = i To 5
                        rowZenC07x02Row = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, m - 1)
                        rowC07x02 = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, m)
                        Call MoveC07x02MeisaiRow(rowC07x02, rowZenC07x02Row)
                    Next
                    ' The loop stops after the first gap, so at most one gap is closed per call.
                    Exit For
                End If
            Next

            '前提の続き
            rowC07x02 = transdata.HtsC07x02MeisaiData.M_HtsC07x02Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 5)
            rowC07x02Data = transdata.HtsC07x02Data.M_HtsC07x02(0)
            rowC07x02.DofukenKojoMisaiGaikokuzei = rowC07x02Data.YokukiKurikoshigakuTokiJodan
            rowC07x02.ShichosonKojoMisaiGaikokuzei = rowC07x02Data.YokukiKurikoshigakuTokiGedan

        End Sub

        ''' <summary>
        ''' No Count check is needed, because For Each over an empty table simply does nothing.
        ''' </summary>
        Private Sub ClearHtsC07x02Sono2Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            For Each row In transdata.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai
                row.TodofukenHojinzeiWarigakuKbn = False
                row.ShichosonHojinzeiWarigakuKbn = False
            Next
        End Sub

        ''' <summary>
        ''' Copies and then clears, so the values leave rowSrc. If the two calls were swapped,
        ''' rowDest would receive nulls.
        ''' </summary>
        Private Sub MoveC07x02MeisaiRow(ByVal rowSrc As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow, _
                                          ByVal rowDest As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow)
            Call CopyC07x02MeisaiRow(rowSrc, rowDest)
            Call ClearC07x02MeisaiRow(rowSrc)
        End Sub

        ''' <summary>
        ''' Copies only the two carried-in fields; the next-period fields of rowDest are not
        ''' touched.
        ''' </summary>
        Private Sub CopyC07x02MeisaiRow(ByVal rowSrc As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow, _
                                        ByVal rowDest As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow)
            rowDest.DofukenKojoMisaiGaikokuzei = rowSrc.DofukenKojoMisaiGaikokuzei
            rowDest.ShichosonKojoMisaiGaikokuzei = rowSrc.ShichosonKojoMisaiGaikokuzei
        End Sub

        ''' <summary>
        ''' Nulls both the carried-in and next-period fields, for prefecture and for municipality
        ''' alike.
        ''' </summary>
        Private Sub ClearC07x02MeisaiRow(ByVal rowC07x02Meisai As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow)
            rowC07x02Meisai.SetDofukenKojoMisaiGaikokuzeiNull()
            rowC07x02Meisai.SetDofukenYokukiKurikoshigakuNull()

            rowC07x02Meisai.SetShichosonKojoMisaiGaikokuzeiNull()
            rowC07x02Meisai.SetShichosonYokukiKurikoshigakuNull()
        End Sub


        ''' <summary>
        ''' Unlike most routines here, the three limit and foreign-tax amounts are set to zero, not
        ''' null.
        ''' </summary>
        Private Sub ClearHtsC07x02x01(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsC07x02x01Data.M_HtsC07x02x01.Count = 0 Then
                Exit Sub
            End If
            With transdata.HtsC07x02x01Data.M_HtsC07x02x01(0)
                .KojoGendogakuHojinzeiKbn = False
                .KojoGendogakuChihoHojinzeiKbn = False
                .KojoGendogakuDofukenZeiKbn = False
                .KojoGendogakuShichosonZeiKbn = False
                .KojoGendogakuHojinzei = 0
                .KojoGendogakuChihoHojinzei = 0
                .KojoForeignZeigaku = 0
            End With
        End Sub

        ''' <summary>
        ''' Follows the same steps as ClearHtsC07x02Meisai, but on four pairs of fields (national,
        ''' prefecture, municipality and over-limit surplus) and on the x01 tables.
        ''' </summary>
        Private Sub ClearHtsC07x02x01Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            Dim i As Integer

            Dim fromjigyonenden4th As Date
            Dim fromjigyonenden5th As Date

            Dim rowZenC07x02x01Row As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow
            Dim rowC07x02x01 As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow
            Dim rowB06x03 As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
            Dim rowZenB06x03 As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
            Dim rowC07x02x01Data As HtsC07x02x01Data.M_HtsC07x02x01Row

            Dim nextFromJigyoNendo As Date

            '前提
            'WARNING:INDEX5は獲得出来ていない分
            'Page使用変数の初期化
            For Each row In transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai
                ' On every row, each next-period value becomes the carried-in value and is then
                ' nulled.
                row.KokuzeiYoyugakuZenkikurikoshigaku = row.KokuzeiYoyugakuYokukiKurikoshigaku
                row.SetKokuzeiYoyugakuYokukiKurikoshigakuNull()
                row.DofukenYoyugakuZenkikurikoshigaku = row.DofukenYoyugakuYokukiKurikoshigaku
                row.SetDofukenYoyugakuYokukiKurikoshigakuNull()
                row.ShichosonYoyugakuZenkikurikoshigaku = row.ShichosonYoyugakuYokukiKurikoshigaku
                row.SetShichosonYoyugakuYokukiKurikoshigakuNull()
                row.KojoGendogakuOverZenkikurikoshigaku = row.KojoGendogakuOverYokukiKurikoshigaku
                row.SetKojoGendogakuOverYokukiKurikoshigakuNull()
            Next

            nextFromJigyoNendo = Framework.Library.TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).FromJigyoNendo

            fromjigyonenden4th = nextFromJigyoNendo.AddYears(-3)
            fromjigyonenden5th = nextFromJigyoNendo.AddYears(-2)

            rowC07x02x01 = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 0)
            Call ClearC07x02x01MeisaiRow(rowC07x02x01)

            'Step05_処理番号5-2
            For i = 1 To 5
                rowC07x02x01 = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)
                rowB06x03 = mBeforeTransData.HtsB06x03MeisaiData.M_HtsB06x03Meisai(i)
                ' Here a null JigyoNendoTo, rather than a null JigyoNendoFrom, marks the row for
                ' clearing. When JigyoNendoTo is set, JigyoNendoFrom is compared with the lower
                ' bound.
                If rowB06x03.IsJigyoNendoToNull OrElse rowB06x03.JigyoNendoFrom < fromjigyonenden4th Then
                    Call ClearC07x02x01MeisaiRow(rowC07x02x01)
                End If
            Next

            'Step05_処理番号5-3
            rowZenC07x02x01Row = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 0)
            For i = 1 To 5
                rowC07x02x01 = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)
                rowB06x03 = mBeforeTransData.HtsB06x03MeisaiData.M_HtsB06x03Meisai(i)

                If Not rowB06x03.IsJigyoNendoFromNull AndAlso fromjigyonenden4th <= rowB06x03.JigyoNendoFrom AndAlso rowB06x03.JigyoNendoFrom < fromjigyonenden5th Then
                    ' Rows dated within the oldest kept year are moved into row 0, and the last
                    ' one moved wins.
                    Call MoveC07x02x01MeisaiRow(rowC07x02x01, rowZenC07x02x01Row)
                End If
            Next

            'Step05_処理番号5-4（事業年度期間の繰上）
            'NOTE: 前年度事業年度に「欠」がある場合は4つ繰上
            For i = 2 To 5
                rowZenC07x02x01Row = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i - 1)
                rowC07x02x01 = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)

                ' The variable names are swapped compared with ClearHtsC07x02Meisai, but the test
                ' is the same: position i-1 empty and position i dated.
                rowZenB06x03 = mZurashiMaeMesaiData.M_HtsB06x03Meisai(i - 1)
                rowB06x03 = mZurashiMaeMesaiData.M_HtsB06x03Meisai(i)

                If rowZenB06x03.IsJigyoNendoFromNull AndAlso rowZenB06x03.IsJigyoNendoToNull _
                    AndAlso Not rowB06x03.IsJigyoNendoFromNull AndAlso Not rowB06x03.IsJigyoNendoToNull Then
                    For m As Integer = i To 5
                        rowZenC07x02x01Row = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, m - 1)
                        rowC07x02x01 = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, m)
                        ' Shifts rows i to 5 up one place; row 5 ends empty before it is reloaded
                        ' below.
                        Call MoveC07x02x01MeisaiRow(rowC07x02x01, rowZenC07x02x01Row)
                    Next
                    Exit For
                End If
            Next

            '前提の続き
            rowC07x02x01 = transdata.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 5)
            ' Row 5 takes the header's four Toki next-period carryover amounts as its carried-in
            ' values. As above, header row 0 must exist.
            rowC07x02x01Data = transdata.HtsC07x02x01Data.M_HtsC07x02x01(0)
            rowC07x02x01.KokuzeiYoyugakuZenkikurikoshigaku = rowC07x02x01Data.TokiKokuzeiYoyugakuYokukiKurikoshigaku
            rowC07x02x01.DofukenYoyugakuZenkikurikoshigaku = rowC07x02x01Data.TokiDofukenYoyugakuYokukiKurikoshigaku
            rowC07x02x01.ShichosonYoyugakuZenkikurikoshigaku = rowC07x02x01Data.TokiShichosonYoyugakuYokukiKurikoshigaku
            rowC07x02x01.KojoGendogakuOverZenkikurikoshigaku = rowC07x02x01Data.TokiKojoGendogakuOverYokukiKurikoshigaku

        End Sub

        ''' <summary>
        ''' Copies and then clears, so the four carried-in values leave rowSrc; swapping the calls
        ''' would copy nulls.
        ''' </summary>
        Private Sub MoveC07x02x01MeisaiRow(ByVal rowSrc As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow, _
                                          ByVal rowDest As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow)
            Call CopyC07x02x01MeisaiRow(rowSrc, rowDest)
            Call ClearC07x02x01MeisaiRow(rowSrc)
        End Sub

        ''' <summary>
        ''' Copies only the four carried-in fields; the next-period fields of rowDest are left as
        ''' they are.
        ''' </summary>
        Private Sub CopyC07x02x01MeisaiRow(ByVal rowSrc As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow, _
                                        ByVal rowDest As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow)
            rowDest.KokuzeiYoyugakuZenkikurikoshigaku = rowSrc.KokuzeiYoyugakuZenkikurikoshigaku
            rowDest.DofukenYoyugakuZenkikurikoshigaku = rowSrc.DofukenYoyugakuZenkikurikoshigaku
            rowDest.ShichosonYoyugakuZenkikurikoshigaku = rowSrc.ShichosonYoyugakuZenkikurikoshigaku
            rowDest.KojoGendogakuOverZenkikurikoshigaku = rowSrc.KojoGendogakuOverZenkikurikoshigaku
        End Sub

        ''' <summary>
        ''' Nulls all eight fields, carried-in and next-period, for the national, prefecture,
        ''' municipality and over-limit amounts.
        ''' </summary>
        Private Sub ClearC07x02x01MeisaiRow(ByVal rowC07x02x01Meisai As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow)
            rowC07x02x01Meisai.SetKokuzeiYoyugakuZenkikurikoshigakuNull()
            rowC07x02x01Meisai.SetKokuzeiYoyugakuYokukiKurikoshigakuNull()
            rowC07x02x01Meisai.SetDofukenYoyugakuZenkikurikoshigakuNull()
            rowC07x02x01Meisai.SetDofukenYoyugakuYokukiKurikoshigakuNull()
            rowC07x02x01Meisai.SetShichosonYoyugakuZenkikurikoshigakuNull()
            rowC07x02x01Meisai.SetShichosonYoyugakuYokukiKurikoshigakuNull()
            rowC07x02x01Meisai.SetKojoGendogakuOverZenkikurikoshigakuNull()
            rowC07x02x01Meisai.SetKojoGendogakuOverYokukiKurikoshigakuNull()
        End Sub


        ''' <summary>
        ''' Clears only the two flags of the single header row.
        ''' </summary>
        Private Sub ClearHtsC07x02x02(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsC07x02x02Data.M_HtsC07x02x02.Count = 0 Then
                Exit Sub
            End If
            With transdata.HtsC07x02x02Data.M_HtsC07x02x02(0)
                .TokyoSpecialZeiritsuKbn = False
                .HoseigoJugyoshaSuCalcRitsuKbn = False
            End With
        End Sub

        ''' <summary>
        ''' Clears the same two flags as ClearHtsC07x02x02, on the C20x04x02 header row.
        ''' </summary>
        Private Sub ClearHtsC20x04x02(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsC20x04x02Data.M_HtsC20x04x02.Count = 0 Then
                Exit Sub
            End If
            With transdata.HtsC20x04x02Data.M_HtsC20x04x02(0)
                .TokyoSpecialZeiritsuKbn = False
                .HoseigoJugyoshaSuCalcRitsuKbn = False
            End With
        End Sub

        ''' <summary>
        ''' Recomputes ChoseimaeKojoMisaiKessonGaku on each row from the HtsB07x01 detail row at the
        ''' same position. HtsB07x01MeisaiData therefore needs at least as many rows as
        ''' HtsB07x03MeisaiData.
        ''' </summary>
        Private Sub ClearHtsB07x03Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Count = 0 Then
                Exit Sub
            End If
            For i As Integer = 0 To transdata.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Count - 1
                ' Position 9 is the only exception: it takes AoiroSaigaiKojoMisaiSaigai plus
                ' AoiroSaigaiKojoMisaiAoiro instead of AoiroSaigaiYokukiKojoGaku. For example, 100
                ' and 50 give 150.
                If i = 9 Then
                    transdata.HtsB07x03MeisaiData.M_HtsB07x03Meisai(i).ChoseimaeKojoMisaiKessonGaku = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai(i).AoiroSaigaiKojoMisaiSaigai + transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai(i).AoiroSaigaiKojoMisaiAoiro
                Else
                    transdata.HtsB07x03MeisaiData.M_HtsB07x03Meisai(i).ChoseimaeKojoMisaiKessonGaku = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai(i).AoiroSaigaiYokukiKojoGaku
                End If
            Next
        End Sub

        ''' <summary>
        ''' On the single header row, sets the selection code, nulls every Kosei and Saisei amount
        ''' and clears the Saisei total flag.
        ''' </summary>
        Private Sub ClearHtsB07x03(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsB07x03Data.M_HtsB07x03.Count = 0 Then
                Exit Sub
            End If
            With transdata.HtsB07x03Data.M_HtsB07x03(0)
                .SelectKbn = "1"    '1:選択
                .SetKoseiSaimuMenjoGakuNull()
                .SetKoseiShizaiTeikyoGakuNull()
                .SetKoseiShizaiTeikyoOtherGakuNull()
                .SetKoseiShisanHyokaEkiGakuNull()
                .SetKoseiShisanHyokaSonGakuNull()
                .SetKoseiKurikoshiKessonGakuNull()
                .SetSaiseiSaimuMenjoGakuNull()
                .SetSaiseiShizaiTeikyoGakuNull()
                .SetSaiseiShizaiTeikyoOtherGakuNull()
                .SetSaiseiShisanHyokaEkiGakuNull()
                .SetSaiseiShisanHyokaSonGakuNull()
                .SetSaiseiKurikoshiKessonGakuNull()
                .SaiseiShotokuSashihikiTotalKbn = False
            End With
        End Sub

        ''' <summary>
        ''' On the single header row, nulls the waiver, contribution, carried-loss and capital
        ''' amounts and clears the total flag.
        ''' </summary>
        Private Sub ClearHtsB07x04(ByVal transdata As HtsTransferHojinLogicResultData)
            If transdata.HtsB07x04Data.M_HtsB07x04.Count = 0 Then
                Exit Sub
            End If
            With transdata.HtsB07x04Data.M_HtsB07x04(0)
                .SetSaimuMenjoGakuNull()
                .SetShizaiTeikyoGakuNull()
                .SetShizaiTeikyoOtherGakuNull()
                .SetKurikoshiKessonGakuNull()
                .SetShihonTotalNull()
                .ShotokuSashihikiTotalKbn = False
            End With
        End Sub

    End Class
End Namespace
