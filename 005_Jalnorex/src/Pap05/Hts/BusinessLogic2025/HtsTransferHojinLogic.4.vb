' Resets a detail table with slots 0 to 9 and a single header row so that they are ready for the
' current business year. ClearHtsB06x24f1Meisai first turns each slot's Yokuki amounts into its
' ZenkiKurikoshiGaku. It then empties slot 0 and drops periods that start too early. A period
' falling five years back moves into slot 0, the remaining slots are compacted so filled ones come
' first, and the current period goes into the first free slot. The row helpers share one column
' set: MoveB06x24f1MeisaiRow copies and then clears, and IsBlankB06x24f1MeisaiRow decides which
' slots count as free. ClearHtsB06x24f1 moves the header's employer amounts into its Hikaku fields
' and rebuilds two education comparison slots from mBeforeTransData.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsTransferHojinLogic

#Region " B06x24f1MeisaiData クリア "

        ''' <summary>
        ''' B06x24f1MeisaiDataのデータをクリアする
        ''' </summary>
        ''' <param name="transdata">計算ロジック結果データ</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB06x24f1Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

            ' An empty detail table leaves everything untouched; otherwise the lookups below
            ' expect rows with MeisaiID 0 to 9 for the current JimushoID and NewNaibuID, since
            ' each result is used without a Nothing check.
            If transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Count = 0 Then
                Return
            End If

            ' 控除可能額区分をオフにする
            For Each rowB06x24f1Meisai As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow In transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai

                ' The flag is reset on every row, including ID 0, and it is not among the columns
                ' a move transfers, so it stays with its own row.
                rowB06x24f1Meisai.KojoKanoGakuKbn = False

                'ID0を除く場合、前期繰越額算出
                If rowB06x24f1Meisai.MeisaiID <> 0 Then
                    ' This runs before any clearing or moving, so a slot that later moves to ID 0
                    ' or is compacted upward takes this summed balance with it; ID 0 is skipped
                    ' because it is cleared below.
                    rowB06x24f1Meisai.ZenkiKurikoshiGaku = rowB06x24f1Meisai.YokukiKurikoshiGakuSoto + rowB06x24f1Meisai.YokukiKurikoshiGaku
                End If

            Next rowB06x24f1Meisai

            ' 事業年度FROM
            Dim uketoriJigyoNendoFrom As DateTime = Komon.FromJigyoNendo

            ' 事業年度TO
            Dim uketoriJigyoNendoTo As DateTime = Komon.ToJigyoNendo

            Dim keikakuFromKansan As Date
            Dim keikakuToKansan As Date

            ' 12か月換算の事業年度
            Dim keikakuFrom As DateTime = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).FromJigyoNendo
            Dim keikakuTo As DateTime = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).ToJigyoNendo

            ' Shifting the 12-month period back five years gives the window, e.g.
            ' 2029/04/01–2030/03/31 becomes 2024/04/01–2025/03/31; slots starting before the
            ' window start are dropped, and a slot starting inside it moves to ID 0.
            keikakuFromKansan = keikakuFrom.AddYears(-5)
            keikakuToKansan = keikakuTo.AddYears(-5)

            ' ID-0をクリアする
            Dim rowAfterB06x24f1Meisai As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow = _
                                            transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                                                    MyUserContext.JimushoID, NewNaibuID, 0)

            ' ID 0 is emptied first so that it holds only what the move loop puts there, or stays
            ' blank if no slot falls in the window.
            ClearB06x24f1MeisaiRow(rowAfterB06x24f1Meisai)

            ' 5年前の事業年度より前、または2024/03/31以前に開始する場合にクリア
            For idx As Integer = 1 To 9

                rowAfterB06x24f1Meisai = _
                                            transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                                                    MyUserContext.JimushoID, NewNaibuID, idx)

                ' A slot with no end date is cleared as empty; otherwise it survives only if its
                ' start is on or after the window start and after 2024/03/31, e.g. a slot starting
                ' 2023/04/01 fails both tests.
                If Not rowAfterB06x24f1Meisai.IsJigyoNendoToNull Then

                    If CutTime(rowAfterB06x24f1Meisai.JigyoNendoFrom) < keikakuFromKansan Then
                        ClearB06x24f1MeisaiRow(rowAfterB06x24f1Meisai)
                    ElseIf rowAfterB06x24f1Meisai.JigyoNendoFrom <= DateValue("2024/03/31") Then
                        ClearB06x24f1MeisaiRow(rowAfterB06x24f1Meisai)
                    End If


                Else
                    ClearB06x24f1MeisaiRow(rowAfterB06x24f1Meisai)
                End If
            Next

            ' 5年前の事業年度にある場合、ID-0に移動する
            Dim rowBeforeB06x24f1Meisai As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow = _
                                    transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                                            MyUserContext.JimushoID, NewNaibuID, 0)
            ' Only survivors of the clearing loop are checked; each one whose start lies inside
            ' the window is copied into ID 0 and blanked, so if several matched, the highest ID is
            ' the one left in ID 0.
            For idx As Integer = 1 To 9

                rowAfterB06x24f1Meisai = _
                                            transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                                                    MyUserContext.JimushoID, NewNaibuID, idx)

                If Not rowAfterB06x24f1Meisai.IsJigyoNendoToNull() Then
                    If keikakuFromKansan <= CutTime(rowAfterB06x24f1Meisai.JigyoNendoFrom) Then
                        If CutTime(rowAfterB06x24f1Meisai.JigyoNendoFrom) <= keikakuToKansan Then
                            MoveB06x24f1MeisaiRow(rowAfterB06x24f1Meisai, rowBeforeB06x24f1Meisai)
                        End If
                    End If
                End If
            Next

            ' クリアした行を後続のデータで詰める
            Dim cntMeisai As Integer = 1
            ' Each blank slot 1–8 pulls up the nearest later filled slot, keeping order and
            ' pushing blanks to the end; e.g. with 1 and 2 blank and 3 and 5 filled, slot 3 moves
            ' to 1 and then slot 5 moves to 2.
            For idx As Integer = 1 To 8

                rowBeforeB06x24f1Meisai = _
                                        transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                                                MyUserContext.JimushoID, NewNaibuID, idx)

                If IsBlankB06x24f1MeisaiRow(rowBeforeB06x24f1Meisai) Then

                    cntMeisai = 1
                    ' The scan stops at ID 9; if no later slot is filled the blank stays, and the
                    ' remaining outer passes find only blanks.
                    Do While (idx + cntMeisai) <= 9

                        rowAfterB06x24f1Meisai = _
                                                transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                                                        MyUserContext.JimushoID, NewNaibuID, (idx + cntMeisai))

                        If Not IsBlankB06x24f1MeisaiRow(rowAfterB06x24f1Meisai) Then
                            ' Exiting after one move gives each blank exactly one row; the source
                            ' becomes blank and can be refilled on a later pass.
                            MoveB06x24f1MeisaiRow(rowAfterB06x24f1Meisai, rowBeforeB06x24f1Meisai)
                            Exit Do
                        End If

                        cntMeisai += 1
                    Loop

                End If

            Next

            ' 空白行取得
            Dim intRow As Integer

            ' intRow starts at 0, so if all nine slots are still filled after compaction, the
            ' current period below is written into ID 0.
            For idx As Integer = 1 To 9

                rowAfterB06x24f1Meisai = _
                                        transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                                                MyUserContext.JimushoID, NewNaibuID, idx)

                If IsBlankB06x24f1MeisaiRow(rowAfterB06x24f1Meisai) Then
                    intRow = idx
                    Exit For
                End If

            Next

            ' 2024/04/01以降に開始する事業年度の場合、当期分を設定
            If DateValue("2024/04/01") <= uketoriJigyoNendoFrom Then
                ' Only periods starting on or after 2024/04/01 get a slot; its ZenkiKurikoshiGaku
                ' is the header row's two TokiYokukiKurikoshiGaku amounts, which requires
                ' M_HtsB06x24f1 to hold a row.
                rowAfterB06x24f1Meisai = _
                     transdata.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.FindByJimushoIDNaibuIDMeisaiID( _
                                   MyUserContext.JimushoID, NewNaibuID, intRow)

                rowAfterB06x24f1Meisai.JigyoNendoFrom = uketoriJigyoNendoFrom

                rowAfterB06x24f1Meisai.JigyoNendoTo = uketoriJigyoNendoTo

                rowAfterB06x24f1Meisai.ZenkiKurikoshiGaku = transdata.HtsB06x24f1Data.M_HtsB06x24f1(0).TokiYokukiKurikoshiGakuSoto _
                                            + transdata.HtsB06x24f1Data.M_HtsB06x24f1(0).TokiYokukiKurikoshiGaku

            End If

        End Sub

#End Region

#Region " B06x24f1MeisaiRow設定 "

        ''' <summary>
        ''' B06x24f1MeisaiDataの行データを移行する
        ''' </summary>
        ''' <param name="rowSrc">移行元行データ</param>
        ''' <param name="rowDest">移行先行データ</param>
        ''' <remarks></remarks>
        Private Sub MoveB06x24f1MeisaiRow(ByVal rowSrc As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow, _
                        ByVal rowDest As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow)

            ' Copy must come before clear, or the destination would receive nulls; only the three
            ' columns that ClearB06x24f1MeisaiRow nulls are transferred.
            CopyB06x24f1MeisaiRow(rowSrc, rowDest)

            ClearB06x24f1MeisaiRow(rowSrc)

        End Sub

        ''' <summary>
        ''' B06x24f1MeisaiDataの行データをコピーする
        ''' </summary>
        ''' <param name="rowSrc">コピー元行データ</param>
        ''' <param name="rowDest">コピー先行データ</param>
        ''' <remarks></remarks>
        Private Sub CopyB06x24f1MeisaiRow(ByVal rowSrc As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow, _
                        ByVal rowDest As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow)

            ' 事業年度FROM
            rowDest.NJigyoNendoFrom = rowSrc.NJigyoNendoFrom

            ' 事業年度TO
            rowDest.NJigyoNendoTo = rowSrc.NJigyoNendoTo

            ' 前期繰越額
            rowDest.NZenkiKurikoshiGaku = rowSrc.NZenkiKurikoshiGaku

        End Sub

        ''' <summary>
        ''' B06x24f1MeisaiDataの行データをクリアする
        ''' </summary>
        ''' <param name="rowB06x24f1Meisai">B06x24f1Meisai行データ</param>
        ''' <remarks></remarks>
        Private Sub ClearB06x24f1MeisaiRow(ByVal rowB06x24f1Meisai As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow)

            ' 事業年度FROM
            rowB06x24f1Meisai.SetJigyoNendoFromNull()

            ' 事業年度TO
            rowB06x24f1Meisai.SetJigyoNendoToNull()

            ' 前期繰越額
            rowB06x24f1Meisai.SetZenkiKurikoshiGakuNull()

        End Sub

        ''' <summary>
        ''' B06x24f1Meisai行が空白であるかをチェックする
        ''' </summary>
        ''' <param name="rowB06x24f1Meisai">B06x24f1Meisai行データ</param>
        ''' <returns>B06x24f1Meisai行が空白であるか</returns>
        ''' <remarks></remarks>
        Private Function IsBlankB06x24f1MeisaiRow( _
                    ByVal rowB06x24f1Meisai As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow) As Boolean

            ' Only the two date columns decide blankness; a row holding just a ZenkiKurikoshiGaku
            ' value still counts as blank and can be overwritten by a move.
            If Not rowB06x24f1Meisai.IsJigyoNendoFromNull Then Return False

            If Not rowB06x24f1Meisai.IsJigyoNendoToNull Then Return False

            Return True

        End Function

#End Region

#Region " B06x24f1Data クリア "

        ''' <summary>
        ''' B06x24f1Dataのデータをクリアする
        ''' </summary>
        ''' <param name="transdata">計算ロジック結果データ</param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB06x24f1(ByVal transdata As HtsTransferHojinLogicResultData)

            ' With no header row nothing changes; otherwise only row 0 is used.
            If transdata.HtsB06x24f1Data.M_HtsB06x24f1.Count = 0 Then
                Return
            End If

            Dim rowB06x24f1 As HtsB06x24f1Data.M_HtsB06x24f1Row = _
                                    transdata.HtsB06x24f1Data.M_HtsB06x24f1(0)

            Dim chohyoKbn As String = _
                    transdata.HtsBasicInfoData.M_HtsBasicInfo(0).KyuyoShikyugakuChohyoKbn

            ' The Hikaku employer period becomes the current period, while the Hikaku amounts
            ' below come from the row's own employer fields.
            rowB06x24f1.HikakuKoyoshaJigyoNendoFrom = Komon.FromJigyoNendo
            rowB06x24f1.HikakuKoyoshaJigyoNendoTo = Komon.ToJigyoNendo
            rowB06x24f1.SetHikakuKoyoshaKokunaiKyuyoShiharaiGakuSotoNull()
            rowB06x24f1.SetHikakuKoyoshaShiharaiGakuSotoNull()
            rowB06x24f1.SetHikakuKoyoshaKoyoJoseiGakuSotoNull()
            ' These copies must precede the null settings below, which clear the same source
            ' fields; the Soto variants are nulled rather than copied.
            rowB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGaku = rowB06x24f1.KoyoshaKokunaiKyuyoShiharaiGaku
            rowB06x24f1.HikakuKoyoshaShiharaiGaku = rowB06x24f1.KoyoshaShiharaiGaku
            rowB06x24f1.HikakuKoyoshaKoyoJoseiGaku = rowB06x24f1.KoyoshaKoyoAnteiJoseikinGaku
            rowB06x24f1.HikakuKoyoshaZenJigyoTsuki = JigyoNendoTsukiRoundUp
            rowB06x24f1.HikakuKoyoshaCalcKyuyoGakuKbn = False
            rowB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuKbn = False
            rowB06x24f1.SetKoyoshaKokunaiKyuyoShiharaiGakuNull()
            rowB06x24f1.SetKoyoshaShiharaiGakuNull()
            rowB06x24f1.SetKoyoshaKoyoAnteiJoseikinGakuNull()

            ' Each index of the four lists holds one comparison period's start, end, training cost
            ' and month count, read from mBeforeTransData rather than from the current row.
            Dim tmpHikakuFrom As New List(Of Object)
            Dim tmpHikakuTo As New List(Of Object)
            Dim tmpTateHikakuKojoGaku As New List(Of Object)
            Dim tmpHikakuTsuki As New List(Of Object)

            Dim rowBeforeB06x24f1 As DataRow = mBeforeTransData.HtsB06x24f1Data.M_HtsB06x24f1(0)
            Dim kyoikuKunrenhiGaku As Decimal = _
                NullReplace.NDec(mBeforeTransData.HtsB06x24Data.M_HtsB06x24(0).Item("KyoikuKunrenhiGaku"))

            For idx As Integer = 1 To 2
                Dim jigyoNendoFrom As Object = _
                         rowBeforeB06x24f1(String.Format("HikakuKyoikuJigyoNendoFrom{0}", idx))
                Dim jigyoNendoTo As Object = _
                         rowBeforeB06x24f1(String.Format("HikakuKyoikuJigyoNendoTo{0}", idx))

                ' A previous slot is kept only if both dates exist and it starts no earlier than
                ' one year before the day after ToJigyoNendo; e.g. ToJigyoNendo 2025/03/31 gives
                ' 2024/04/01, so a slot from 2024/04/01 stays and one from 2023/04/01 is dropped.
                If jigyoNendoFrom IsNot DBNull.Value AndAlso jigyoNendoTo IsNot DBNull.Value Then
                    Dim tmpToday As Date = Komon.ToJigyoNendo
                    If tmpToday.AddDays(1).AddYears(-1) <= CDate(jigyoNendoFrom) Then
                        tmpHikakuFrom.Add(jigyoNendoFrom)
                        tmpHikakuTo.Add(jigyoNendoTo)
                        tmpTateHikakuKojoGaku.Add(rowBeforeB06x24f1(String.Format("HikakuKyoikuKyoikuKunrenhi{0}", idx)))
                        tmpHikakuTsuki.Add(rowBeforeB06x24f1(String.Format("HikakuKyoikuJigyoTsukisu{0}", idx)))
                    End If
                End If
            Next

            ' When both slots are kept this block is skipped and the row's education comparison
            ' columns keep their current values; otherwise the current period is appended after
            ' any kept slot, so a surviving slot 2 becomes slot 1.
            If tmpHikakuFrom.Count < 2 Then
                tmpHikakuFrom.Add(Komon.FromJigyoNendo)
                tmpHikakuTo.Add(Komon.ToJigyoNendo)
                tmpTateHikakuKojoGaku.Add(kyoikuKunrenhiGaku)
                tmpHikakuTsuki.Add(JigyoNendoTsukiRoundUp)

                Dim idx1 As Integer
                ' The loop counts up from the list size to 1, so it adds one DBNull entry only
                ' when the size is 1 and none when it is 2, leaving exactly two entries.
                For idx1 = tmpHikakuFrom.Count To 1
                    tmpHikakuFrom.Add(DBNull.Value)
                    tmpHikakuTo.Add(DBNull.Value)
                    tmpTateHikakuKojoGaku.Add(DBNull.Value)
                    tmpHikakuTsuki.Add(DBNull.Value)
                Next

                ' Both slots are overwritten from the lists, and a DBNull entry blanks slot 2.
                For idx As Integer = 1 To 2
                    rowB06x24f1(String.Format("HikakuKyoikuJigyoNendoFrom{0}", idx)) = tmpHikakuFrom(idx - 1)
                    rowB06x24f1(String.Format("HikakuKyoikuJigyoNendoTo{0}", idx)) = tmpHikakuTo(idx - 1)
                    rowB06x24f1(String.Format("HikakuKyoikuKyoikuKunrenhi{0}", idx)) = tmpTateHikakuKojoGaku(idx - 1)
                    rowB06x24f1(String.Format("HikakuKyoikuJigyoTsukisu{0}", idx)) = tmpHikakuTsuki(idx - 1)

                Next
            End If


        End Sub

#End Region

    End Class

End Namespace
