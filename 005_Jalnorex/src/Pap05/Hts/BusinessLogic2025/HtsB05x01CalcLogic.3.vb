Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsB05x01CalcLogic
    Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

#Region "自動転記等"
    ''' <summary>
    ''' 自動転記等
    ''' </summary>
    Public Function AutoTenki1(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Posts amounts from other schedules into M_HtsB05x01Meisai in place. Each block reads the
        ' item's KishuTsumitate and calls clear1 when both the period amount and that balance are
        ' zero. Otherwise it overwrites or adds KichuZoka or KichuGensho and records the item in
        ' DeleteList and ChangeList. index, drTbM0030, TenkiKbn and TotalGaku are shared by every
        ' block and are reassigned before each use.
        Dim index As Integer = 0
        ' This variable holds the row built before each Rows.Add and is also the loop variable of
        ' the TenkiKbn pass near the end. Every block assigns it from dtB0501.NewRow just before
        ' filling it, so a row built in one block is never reused by another.
        Dim drTbM0030 As DataRow

        ' Every block matches rows of this table by KbnName and stops at the first match. When two
        ' rows carry the same name, only the first is read for its balance and only the first is
        ' updated.
        Dim dtB0501 As DataTable = ds.Tables("M_HtsB05x01Meisai")

        ' DeleteList gathers the names of items that received a posting in this call. It is handed
        ' to every clear1 call, so what it holds at each call depends on which blocks ran earlier.
        ' Keep the block order when adding or moving blocks.
        Dim DeleteList As New Hashtable                 'クリア項目用
        ' ChangeList holds keys of the form name & "_KichuZoka" or name & "_KichuGensho" for each
        ' column already written in this call. The first block to write a column overwrites the
        ' stored value. Any later block that targets the same name and column adds to it instead.
        ' Example: two enabled rows of M_HtsBeppyoAutoTenki share a RiekiTsumitateName and post
        ' 100 and then 40 to KichuZoka, so the row ends at 140 rather than 40, and the value
        ' stored before this call is discarded.
        Dim ChangeList As New Hashtable

        ' Any exception raised below, such as a missing table or a short M_HtsBeppyoAutoTenki,
        ' leaves the Try at that point. Rows already added or overwritten in dtB0501 by earlier
        ' blocks are not undone here, so the caller gets the exception with the DataSet partly
        ' posted.
        Try

            ' Rows of this table are read by fixed position (0, 1, 2, 5, 6, 9, 10, 11, 12, 13, 14,
            ' 17, 18, 19 and 20). The table must therefore hold at least 21 rows in that order, or
            ' DataRowCollection throws IndexOutOfRangeException. Rows 3, 4, 7, 8, 15 and 16 are
            ' not read here.
            Dim dtHtsBeppyoAutoTenki = ds.Tables("M_HtsBeppyoAutoTenki")

            ' A block sets TenkiKbn to True once it has called clear1, which skips that block's
            ' posting step. Most blocks set it back to False inside their own ShoriKbn check. The
            ' row-9 and row-10 blocks share the value left by the row-9 check, and row 11 relies
            ' on the reset made just before it.
            Dim TenkiKbn As Boolean
            ' Each block that uses TotalGaku assigns it just before its posting step, so a figure
            ' computed for one item never reaches another item's row. The row-2, row-5 and row-6
            ' blocks read their amounts straight from the source tables instead, and leave
            ' TotalGaku as an earlier block set it.
            Dim TotalGaku As Decimal

#Region "減価償却超過額"
            ' This block is enabled by ShotokuCalcGskKbn on M_HtsBeppyoRelation, not by a row of
            ' M_HtsBeppyoAutoTenki, and it always targets the fixed KbnName "減価償却超過額".
            ' M_HtsBeppyoRelation, M_HtsB16x01, M_HtsB16x02 and M_HtsB16x04 must each exist and
            ' hold a row, because Rows(0) is read without a count check. For an unknown name,
            ' ds.Tables returns Nothing.
            If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcGskKbn")) Then

                ' TenkiKbn is still at its Boolean default when this first block runs. The
                ' explicit reset gives this block the same entry state that most later blocks set
                ' for themselves before their own zero test.
                TenkiKbn = False

                ' Temp1 is declared inside this If, and each later block declares its own, so a
                ' balance read for one item cannot be taken for another item's balance.
                Dim Temp1 As Decimal = 0 'B0501の減価償却超過額

                '減価償却超過額の年度始の残高を読み込む
                For index = 0 To dtB0501.Rows.Count - 1
                    ' The scan starts at row 0 and runs to the current last row. On an empty
                    ' dtB0501 the body never runs and Temp1 keeps 0.
                    If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = "減価償却超過額" Then
                        ' Only the first matching row's beginning balance is used. When no row
                        ' matches, Temp1 stays 0 and the item qualifies for clear1 on the amounts
                        ' alone.
                        Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                        ' Stopping at the first match keeps the balance test tied to the same row
                        ' that the posting loop below updates, because both loops stop at the
                        ' first row that carries this label.
                        Exit For
                    End If
                Next

                ' clear1 is called only when all nine amounts and the beginning balance are zero.
                ' A non-zero beginning balance keeps the row even when nothing moves this period,
                ' and zeros are then posted.
                If (NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0).Item("ChokaTokiNinyoFusokuGaku")) = 0 AndAlso NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0).Item("ChokaTokiNinyoTsumitateGaku")) = 0 AndAlso
                    NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0).Item("ChokaTokiNinyoFusokuGaku")) = 0 AndAlso NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0).Item("ChokaTokiNinyoTsumitateGaku")) = 0 AndAlso
                    NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0).Item("ChokaTokiNinyoFusokuGaku")) = 0 AndAlso NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0).Item("ChokaTokiNinyoTsumitateGaku")) = 0) AndAlso
                    (NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0).Item("SashihikiShokyakuGakuChoka")) = 0 AndAlso
                    NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0).Item("SashihikiShokyakuGakuChoka")) = 0 AndAlso
                    NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0).Item("SashihikiShokyakuGakuChoka")) = 0) AndAlso
                    Temp1 = 0 Then

                    'その科目をクリアする
                    clear1(UserContext, ds, "減価償却超過額", DeleteList)
                    ' With TenkiKbn True the posting step below is skipped. A cleared item
                    ' therefore gets no KichuZoka or KichuGensho write and no DeleteList or
                    ' ChangeList entry from this block, and the clear1 call is this block's only
                    ' effect on it.
                    TenkiKbn = True
                End If

                ' KichuGensho gets the sum of ChokaTokiNinyoFusokuGaku and
                ' ChokaTokiNinyoTsumitateGaku over B16x01, B16x02 and B16x04. Example: fusoku 100
                ' and tsumitate 50 on B16x01, tsumitate 20 on B16x02 and nothing on B16x04 give
                ' TotalGaku 170.
                If TenkiKbn = False Then

                    '計算
                    TotalGaku = (NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0).Item("ChokaTokiNinyoFusokuGaku")) + NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0).Item("ChokaTokiNinyoTsumitateGaku"))) +
                     (NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0).Item("ChokaTokiNinyoFusokuGaku")) + NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0).Item("ChokaTokiNinyoTsumitateGaku"))) +
                     (NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0).Item("ChokaTokiNinyoFusokuGaku")) + NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0).Item("ChokaTokiNinyoTsumitateGaku")))

                    ' KichuZoka gets the sum of SashihikiShokyakuGakuChoka over the same three
                    ' tables. Example: 300, 0 and 40 give 340. Swapping this value with TotalGaku
                    ' would swap increase and decrease on the schedule.
                    Dim ChokaShokyakuTotalGaku = NullReplace.NDec(ds.Tables("M_HtsB16x01").Rows(0).Item("SashihikiShokyakuGakuChoka")) +
                                                 NullReplace.NDec(ds.Tables("M_HtsB16x02").Rows(0).Item("SashihikiShokyakuGakuChoka")) +
                                                 NullReplace.NDec(ds.Tables("M_HtsB16x04").Rows(0).Item("SashihikiShokyakuGakuChoka"))

                    'B0501にデータがない時
                    If dtB0501.Rows.Count = 0 Then
                        'レコードを追加
                        drTbM0030 = dtB0501.NewRow

                        ' Every row this method adds takes JimushoID and NaibuID from the
                        ' UserContext passed in, not from rows already in dtB0501. Both identifier
                        ' columns are filled the same way in every add branch below.
                        drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                        ' The same two identifier columns are written in the search branch's add
                        ' path, so rows from both paths have the same key layout.
                        drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                        ' On an empty table the new row gets MeisaiID 0 directly. makeMeisaiID is
                        ' called only once at least one row exists, except in the row-9 and row-10
                        ' blocks.
                        drTbM0030("MeisaiID") = 0 '連番
                        ' The label written here must match the literal used in the search loops
                        ' and in the DeleteList and ChangeList keys. If they differ, the search in
                        ' the next call would miss this row and add another one under the searched
                        ' label.
                        drTbM0030("KbnName") = "減価償却超過額"
                        ' The decrease column gets the three-table TotalGaku and the increase
                        ' column gets the SashihikiShokyakuGakuChoka sum. With the figures from
                        ' the comments above, the new row holds KichuGensho 170 and KichuZoka 340.
                        drTbM0030("KichuGensho") = TotalGaku
                        ' KishuTsumitate is not set on a new row, so it keeps the column's
                        ' default. Only the key columns, the label and the two period columns are
                        ' filled.
                        drTbM0030("KichuZoka") = ChokaShokyakuTotalGaku

                        ' After this add, Rows.Count is 1, so every later block in the same call
                        ' takes its search branch instead of its empty-table branch.
                        dtB0501.Rows.Add(drTbM0030)
                    Else

                        ' The For bound is evaluated once on entry, so a row added on the last
                        ' pass is not visited again. The ElseIf fires only when no earlier row
                        ' matched, so at most one row is added.
                        For index = 0 To (dtB0501.Rows.Count - 1)
                            ' The match uses KbnName alone. JimushoID and NaibuID of existing rows
                            ' are not compared, so any row carrying this label is updated whatever
                            ' its identifier columns hold.
                            If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = "減価償却超過額" Then

                                '重複した時
                                If ChangeList.ContainsKey("減価償却超過額_KichuGensho") = False Then
                                    ' On the overwrite path, a KichuGensho of 90 stored before the
                                    ' call is replaced by TotalGaku (170 in the earlier example)
                                    ' and nothing is added to it.
                                    dtB0501.Rows(index).Item("KichuGensho") = TotalGaku
                                    ' Both columns are written in the same branch, so they stay in
                                    ' step with the two ChangeList keys recorded after the loop.
                                    dtB0501.Rows(index).Item("KichuZoka") = ChokaShokyakuTotalGaku
                                Else
                                    '重複しているなら値をおいておく
                                    dtB0501.Rows(index).Item("KichuGensho") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuGensho")) + TotalGaku
                                    ' On the accumulate path, each column adds the new figure to
                                    ' what the row already holds. For example, 170 already posted
                                    ' in this call plus a further 30 leaves 200.
                                    dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + ChokaShokyakuTotalGaku
                                End If

                                ' Exit For leaves any later row with the same name untouched.
                                Exit For
                            ElseIf index = dtB0501.Rows.Count - 1 Then
                                '科目がない時(最終)

                                'レコードを追加
                                drTbM0030 = dtB0501.NewRow

                                ' This branch is reached only on the last pass when no earlier row
                                ' matched. Because the bound was fixed on entry, this pass ends
                                ' the loop and the new row is never examined.
                                drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                ' Unlike the empty-table branch, the sequence number comes from
                                ' makeMeisaiID, which gets the table and the column name. NewRow
                                ' does not attach the row, so it is not yet in dtB0501.Rows when
                                ' that call runs.
                                drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                drTbM0030("KbnName") = "減価償却超過額"
                                drTbM0030("KichuGensho") = TotalGaku
                                drTbM0030("KichuZoka") = ChokaShokyakuTotalGaku

                                dtB0501.Rows.Add(drTbM0030)
                            End If

                        Next
                    End If

                    '転記先のB0501「減価償却超過額」を消さないようにする
                    DeleteList("減価償却超過額") = Nothing
                    ' Assigning Nothing through the Hashtable indexer still adds the key, so
                    ' ContainsKey returns True afterwards. This method tests only keys and never
                    ' reads the values. Both column keys are recorded here because this block
                    ' writes both KichuGensho and KichuZoka.
                    ChangeList("減価償却超過額_KichuGensho") = Nothing
                    ' Both keys are written only on the posting path. When clear1 ran instead,
                    ' this block adds neither entry, so a later block posting to the same label
                    ' overwrites rather than adds.
                    ChangeList("減価償却超過額_KichuZoka") = Nothing

                End If

            End If
#End Region

#Region "利益積立金額"
            'サインと転記区分を確認する
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(0).Item("TenkiKbn")) Then
                ' Only processing class "1" is handled here. With any other
                ' RiekiTsumitateShoriKbn, this block neither posts nor calls clear1. Blocks gated
                ' on "1" write KichuZoka and blocks gated on "2" write KichuGensho.
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateShoriKbn")) = "1" Then
                    ' The reset sits inside the class "1" test, so a True left by the previous
                    ' block cannot skip this item's posting. When the class differs, TenkiKbn
                    ' keeps whatever value it had.
                    TenkiKbn = False

                    ' tempTotal receives the positive parts of 28 fields of M_HtsB05x02 Rows(0).
                    ' Each field is tested and added on its own in the region below, so the order
                    ' of the tests does not affect the sum.
                    Dim tempTotal As Decimal = 0 '利益積立金額
                    ' This holds the beginning balance of the row named by RiekiTsumitateName in
                    ' row 0 of M_HtsBeppyoAutoTenki. It stays 0 when no row carries that name.
                    Dim Temp1 As Decimal = 0 'B0501の利益積立金額

#Region "利益積立金額計算"
                    ' Each field of M_HtsB05x02 is added only when it is greater than zero, so
                    ' zero and negative fields are skipped and never offset one another. Example:
                    ' Hojin1KaribaraiKeiriNofu 1,000, Dofuken1KaribaraiKeiriNofuKampu 300 and
                    ' Jigyo1KaribaraiKeiriNofu -50 give tempTotal 1,300. M_HtsB05x02 must hold at
                    ' least one row.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Hojin1KaribaraiKeiriNofu")) > 0 Then
                        ' Each field is read twice, once for the test and once for the sum.
                        ' Nothing writes M_HtsB05x02 in between, so both reads see the same value.
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Hojin1KaribaraiKeiriNofu"))
                    End If
                    ' Each Kampu field is tested apart from its partner. Hojin1KaribaraiKeiriNofu
                    ' 0 with Hojin1KaribaraiKeiriNofuKampu 250 still adds 250.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Hojin1KaribaraiKeiriNofuKampu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Hojin1KaribaraiKeiriNofuKampu"))
                    End If


                    ' The second pair follows the same rule. With 400 and -100, only 400 is added,
                    ' and the -100 does not reduce what the first pair contributed.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Hojin2KaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Hojin2KaribaraiKeiriNofu"))
                    End If
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Hojin2KaribaraiKeiriNofuKampu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Hojin2KaribaraiKeiriNofuKampu"))
                    End If


                    ' The Chukan field of each group has no Kampu partner here and is tested
                    ' alone.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("HojinChukanKaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("HojinChukanKaribaraiKeiriNofu"))
                    End If


                    ' The Dofuken fields repeat the two-pairs-plus-Chukan layout of the Hojin
                    ' fields. Example: Dofuken1KaribaraiKeiriNofu 120 and
                    ' Dofuken2KaribaraiKeiriNofuKampu 80 with the rest zero add 200.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Dofuken1KaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Dofuken1KaribaraiKeiriNofu"))
                    End If
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Dofuken1KaribaraiKeiriNofuKampu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Dofuken1KaribaraiKeiriNofuKampu"))
                    End If


                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Dofuken2KaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Dofuken2KaribaraiKeiriNofu"))
                    End If
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Dofuken2KaribaraiKeiriNofuKampu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Dofuken2KaribaraiKeiriNofuKampu"))
                    End If


                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("DofukenChukanKaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("DofukenChukanKaribaraiKeiriNofu"))
                    End If


                    ' The Shichoson fields use the same layout and rule as the Hojin and Dofuken
                    ' groups above.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Shichoson1KaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Shichoson1KaribaraiKeiriNofu"))
                    End If
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Shichoson1KaribaraiKeiriNofuKampu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Shichoson1KaribaraiKeiriNofuKampu"))
                    End If


                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Shichoson2KaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Shichoson2KaribaraiKeiriNofu"))
                    End If
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Shichoson2KaribaraiKeiriNofuKampu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Shichoson2KaribaraiKeiriNofuKampu"))
                    End If


                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("ShichosonChukanKaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("ShichosonChukanKaribaraiKeiriNofu"))
                    End If

                    ' The Jigyo group has no Kampu fields. Only Jigyo1KaribaraiKeiriNofu,
                    ' Jigyo2KaribaraiKeiriNofu and JigyoChukanKaribaraiKeiriNofu count for it.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Jigyo1KaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Jigyo1KaribaraiKeiriNofu"))
                    End If


                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Jigyo2KaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("Jigyo2KaribaraiKeiriNofu"))
                    End If


                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("JigyoChukanKaribaraiKeiriNofu")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("JigyoChukanKaribaraiKeiriNofu"))
                    End If


                    ' The four OtherSannyu fields come next. Each counts only when above zero,
                    ' like the tax fields before them.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherSannyuRishiKaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherSannyuRishiKaribaraiGaku"))
                    End If

                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherSannyuEntaiKaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherSannyuEntaiKaribaraiGaku"))
                    End If


                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherSannyuZeimoku1KaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherSannyuZeimoku1KaribaraiGaku"))
                    End If
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherSannyuZeimoku2KaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherSannyuZeimoku2KaribaraiGaku"))
                    End If

                    ' The six OtherFusannyu fields close the sum under the same rule.
                    ' OtherFusannyuKasanKaribaraiGaku 10 and OtherFusannyuEntaiKinKaribaraiGaku 5,
                    ' with all other fields zero, add 15.
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuKasanKaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuKasanKaribaraiGaku"))
                    End If

                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuEntaiZeiKaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuEntaiZeiKaribaraiGaku"))
                    End If
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuEntaiKinKaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuEntaiKinKaribaraiGaku"))
                    End If


                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuKataiZeiKaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuKataiZeiKaribaraiGaku"))
                    End If

                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuZeimoku1ZeiKaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuZeimoku1ZeiKaribaraiGaku"))
                    End If
                    If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuZeimoku2ZeiKaribaraiGaku")) > 0 Then
                        tempTotal += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("OtherFusannyuZeimoku2ZeiKaribaraiGaku"))
                    End If
#End Region

                    ' The balance is read after the sum is complete. The two do not depend on each
                    ' other, so swapping their order would not change the result.
                    For index = 0 To dtB0501.Rows.Count - 1
                        ' The target row is chosen by RiekiTsumitateName from row 0 of
                        ' M_HtsBeppyoAutoTenki, not by a fixed label.
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateName")) Then
                            ' Only KishuTsumitate enters the zero test. KichuZoka and KichuGensho
                            ' already on the row do not keep an item from being cleared.
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            ' This stops at the first row with the name, the same row the posting
                            ' loop below will update.
                            Exit For
                        End If
                    Next

                    ' tempTotal can only be zero or positive, so it is zero only when every field
                    ' was zero or negative.
                    If tempTotal = 0 AndAlso Temp1 = 0 Then

                        'その科目をクリアする
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateName")), DeleteList)
                        ' This block then skips its posting and adds neither a DeleteList nor a
                        ' ChangeList entry for row 0's name. A later block posting to that name
                        ' still adds both.
                        TenkiKbn = True
                    End If

                    ' Posting runs when tempTotal is positive or the beginning balance is
                    ' non-zero. With tempTotal 0 and a balance of 500, a KichuZoka of 0 is
                    ' written.
                    If TenkiKbn = False Then

                        ' On an empty table the new row gets MeisaiID 0, the same number the first
                        ' block uses. That block's own add would have made the table non-empty, so
                        ' the two branches never both run in one call.
                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateName"))
                            ' The total is posted as a negative increase, so tempTotal 1,300
                            ' becomes KichuZoka -1,300. KichuGensho is set to 0 explicitly on the
                            ' new row.
                            drTbM0030("KichuZoka") = tempTotal * -1
                            drTbM0030("KichuGensho") = 0
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            ' The bound is fixed on entry. A row added in the last pass is not
                            ' visited, and at most one row is added for row 0's name.
                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateName")) & "_KichuZoka") = False Then
                                        ' On the overwrite path, whatever KichuZoka held before
                                        ' this call is replaced by the negated total. A stored 500
                                        ' and a tempTotal of 1,300 leave -1,300.
                                        dtB0501.Rows(index).Item("KichuZoka") = tempTotal * -1
                                    Else
                                        ' On the accumulate path, the negated total is added to
                                        ' the stored figure. If RiekiTsumitateName equals the
                                        ' first block's label and that block posted KichuZoka 340,
                                        ' then tempTotal 1,300 leaves 340 + (-1,300) = -960.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + (tempTotal * -1)
                                    End If


                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    ' The number comes from makeMeisaiID on this path and not the
                                    ' fixed 0, since the table already holds rows.
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateName"))
                                    ' The new row gets the same negated figure as the overwrite
                                    ' path, so one input gives the same KichuZoka whether the row
                                    ' existed or not.
                                    drTbM0030("KichuZoka") = tempTotal * -1
                                    drTbM0030("KichuGensho") = 0
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateName"))) = Nothing
                        ' Only the _KichuZoka key is recorded because this block writes only
                        ' KichuZoka. A later block writing KichuGensho under the same name still
                        ' overwrites.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(0).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                    End If

                End If

            End If
#End Region
#Region "直前事業年度当期一般寄付額"
            ' Requires M_HtsB11x01 and M_HtsB11x01x02 with a row each.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(1).Item("TenkiKbn")) Then
                '        サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateShoriKbn")) = "1" Then

                    ' The reset sits inside the class test, so TenkiKbn is left unchanged when row
                    ' 1 is disabled or has another class.
                    TenkiKbn = False

                    ' This block keeps its own Temp1 for row 1's item, apart from the one declared
                    ' in the row-0 block.
                    Dim Temp1 As Decimal = 0 'B0501の利益積立金額

                    ' Row 1's RiekiTsumitateName selects both the balance read here and the row
                    ' posted below. Changing that name in M_HtsBeppyoAutoTenki moves the posting
                    ' to a different row of dtB0501.
                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next

                    ' Each amount is tested on its own. KuriireLimitChokaTotal 50 with
                    ' KuriireLimitChokaGaku -50 does not call clear1 and instead posts a zero
                    ' increase.
                    If NullReplace.NDec(ds.Tables("M_HtsB11x01").Rows(0).Item("KuriireLimitChokaTotal")) = 0 AndAlso NullReplace.NDec(ds.Tables("M_HtsB11x01x02").Rows(0).Item("KuriireLimitChokaGaku")) = 0 AndAlso Temp1 = 0 Then

                        'クリア
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateName")), DeleteList)
                        ' clear1 receives the same DeleteList as every other block, already
                        ' holding any names posted by the first two blocks.
                        TenkiKbn = True
                    End If

                    ' Posting happens only when at least one of the two amounts or the balance is
                    ' non-zero.
                    If TenkiKbn = False Then

                        ' Example: KuriireLimitChokaTotal 80 and KuriireLimitChokaGaku 20 post
                        ' KichuZoka 100.
                        TotalGaku = NullReplace.NDec(ds.Tables("M_HtsB11x01").Rows(0).Item("KuriireLimitChokaTotal")) + NullReplace.NDec(ds.Tables("M_HtsB11x01x02").Rows(0).Item("KuriireLimitChokaGaku"))

                        ' Both amounts are posted as they stand, with no sign change and no
                        ' positive-only filter, so 80 and -20 post 60.
                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateName"))
                            drTbM0030("KichuZoka") = TotalGaku
                            drTbM0030("KichuGensho") = 0
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateName")) & "_KichuZoka") = False Then
                                        ' On the first write to this label's KichuZoka in this
                                        ' call, the value stored before the call is replaced by
                                        ' TotalGaku.
                                        dtB0501.Rows(index).Item("KichuZoka") = TotalGaku
                                    Else
                                        ' If an earlier block in this call wrote KichuZoka under
                                        ' the same label, TotalGaku is added to it. For example,
                                        ' -960 left by the row-0 block plus 100 gives -860.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + TotalGaku
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = TotalGaku
                                    drTbM0030("KichuGensho") = 0
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateName"))) = Nothing
                        ' Only the _KichuZoka key is recorded, matching the single column this
                        ' block writes. A later class "2" block under the same label still
                        ' overwrites KichuGensho.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(1).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                    End If


                End If
            End If
#End Region
#Region "給与支給額の損金不算入額"
            ' Reads M_HtsB11x02, which must hold a row. KuriireLimitChokaGaku is posted to
            ' KichuZoka with its sign unchanged.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(2).Item("TenkiKbn")) Then

                'サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateShoriKbn")) = "1" Then

                    ' Reset inside the class test, as in the two blocks above, so the row-1 result
                    ' cannot skip row 2.
                    TenkiKbn = False

                    ' This holds row 2's item balance, looked up by row 2's RiekiTsumitateName.
                    Dim Temp1 As Decimal = 0 'B0501の給与支給額の損金不算入額


                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next

                    ' Only the single amount and the balance are tested. With
                    ' KuriireLimitChokaGaku 0 and a balance of 75, the item is kept and a zero
                    ' increase is posted.
                    If NullReplace.NDec(ds.Tables("M_HtsB11x02").Rows(0).Item("KuriireLimitChokaGaku")) = 0 AndAlso Temp1 = 0 Then
                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateName")), DeleteList)
                        ' Once clear1 has run for row 2's name, the posting step is skipped and no
                        ' key for that name is recorded by this block.
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then


                        ' The amount is read again from M_HtsB11x02 in each branch rather than
                        ' held in TotalGaku. TotalGaku therefore keeps the figure an earlier block
                        ' left in it.
                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateName"))
                            ' A negative KuriireLimitChokaGaku, such as -40, is written as
                            ' KichuZoka -40 on the new row.
                            drTbM0030("KichuZoka") = NullReplace.NDec(ds.Tables("M_HtsB11x02").Rows(0).Item("KuriireLimitChokaGaku"))
                            drTbM0030("KichuGensho") = 0
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            ' The same first-match-or-append rule applies, keyed on row 2's
                            ' RiekiTsumitateName.
                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateName")) & "_KichuZoka") = False Then

                                        ' On the overwrite path, the stored value is replaced even
                                        ' when the amount is 0, as long as the balance kept the
                                        ' item from being cleared.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(ds.Tables("M_HtsB11x02").Rows(0).Item("KuriireLimitChokaGaku"))

                                    Else
                                        ' On the accumulate path, the amount is added to what an
                                        ' earlier block in this call already posted under the same
                                        ' label.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + NullReplace.NDec(ds.Tables("M_HtsB11x02").Rows(0).Item("KuriireLimitChokaGaku"))
                                    End If


                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    ' The appended row draws its number from makeMeisaiID, like
                                    ' the other search-branch adds.
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = NullReplace.NDec(ds.Tables("M_HtsB11x02").Rows(0).Item("KuriireLimitChokaGaku"))
                                    drTbM0030("KichuGensho") = 0
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateName"))) = Nothing
                        ' Recording the key after the loop covers both the update and the append
                        ' path, so any later block for this label accumulates.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(2).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                    End If

                End If
            End If


#End Region
#Region "還付合計額"
            ' KintoShokyakuChokaTotal from M_HtsB16x06 Rows(0) goes to KichuZoka with its sign
            ' unchanged.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(5).Item("TenkiKbn")) Then

                'サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateShoriKbn")) = "1" Then

                    ' TenkiKbn is reset only when row 5 is enabled with class "1".
                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next

                    ' This is the same two-condition test. A zero KintoShokyakuChokaTotal with a
                    ' non-zero beginning balance posts a zero increase instead of calling clear1.
                    If NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoShokyakuChokaTotal")) = 0 AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateName"))
                            ' M_HtsB16x06 Rows(0) is read again here, so the value posted matches
                            ' the one just tested.
                            drTbM0030("KichuZoka") = NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoShokyakuChokaTotal"))
                            drTbM0030("KichuGensho") = 0
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateName")) & "_KichuZoka") = False Then

                                        ' On the overwrite path, a stored KichuZoka is replaced
                                        ' even by a zero total. A stored 120 with a balance of 60
                                        ' and a total of 0 leaves 0.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoShokyakuChokaTotal"))

                                    Else
                                        ' On the accumulate path, the total is added to a
                                        ' KichuZoka already written in this call under the same
                                        ' label, for example 30 + 45 = 75.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoShokyakuChokaTotal"))
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoShokyakuChokaTotal"))
                                    drTbM0030("KichuGensho") = 0
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateName"))) = Nothing
                        ' This records row 5's name for both lists once the posting is done.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(5).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                    End If

                End If
            End If


#End Region
#Region "納税引当金"
            ' This is a class "2" block. KintoTokiKurikoshiTotal from M_HtsB16x06 Rows(0) goes to
            ' KichuGensho, and the accumulate key is _KichuGensho.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(6).Item("TenkiKbn")) Then

                'サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateShoriKbn")) = "2" Then

                    ' This reset applies only when row 6 is enabled with class "2".
                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next


                    ' This test reads KintoTokiKurikoshiTotal, while row 5 read
                    ' KintoShokyakuChokaTotal, both from Rows(0) of M_HtsB16x06. That table needs
                    ' a row for either block to run.
                    If NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoTokiKurikoshiTotal")) = 0 AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateName"))
                            ' The new row takes the total as its decrease and sets its increase to
                            ' 0, the reverse of the class "1" blocks.
                            drTbM0030("KichuGensho") = NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoTokiKurikoshiTotal"))
                            drTbM0030("KichuZoka") = 0
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateName")) & "_KichuGensho") = False Then

                                        ' On the overwrite path, only KichuGensho is replaced. A
                                        ' KichuZoka posted earlier in this call under the same
                                        ' label is left as it is.
                                        dtB0501.Rows(index).Item("KichuGensho") = NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoTokiKurikoshiTotal"))

                                    Else
                                        ' On the accumulate path, KichuGensho grows by the total.
                                        ' A KichuGensho of 170 from the first block plus a total
                                        ' of 50 leaves 220 when the labels match.
                                        dtB0501.Rows(index).Item("KichuGensho") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuGensho")) + NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoTokiKurikoshiTotal"))
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuGensho") = NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0).Item("KintoTokiKurikoshiTotal"))
                                    drTbM0030("KichuZoka") = 0
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateName"))) = Nothing
                        ' Only the _KichuGensho key is recorded, so a later class "1" block for
                        ' the same label still overwrites KichuZoka.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(6).Item("RiekiTsumitateName")) & "_KichuGensho") = Nothing
                    End If

                End If

            End If


#End Region

#Region "資本金額、資本剰余金増加額～"
            ' Earlier blocks may leave TenkiKbn True, and only the row-9 check below may set it
            ' before the row-9 and row-10 posting blocks, so it is reset here.
            TenkiKbn = False

            ' Unlike the other checks, this one ignores RiekiTsumitateShoriKbn, so clear1 can be
            ' called for row 9's item even when its posting block below is not enabled. It runs
            ' only when M_HtsB16x08 exists and has at least one row. Its two sums cover every row
            ' of that table.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(9).Item("TenkiKbn")) AndAlso ds.Tables.Contains("M_HtsB16x08") AndAlso Not ds.Tables("M_HtsB16x08").Rows.Count <= 0 Then

                ' This is the sum of SonkinSannyuChokaGaku over every row of M_HtsB16x08, the same
                ' figure the row-9 posting block computes again below.
                Dim tempSonkinGaku As Decimal = 0
                ' This is the sum of TokiSonkinNinyoGaku over every row of M_HtsB16x08, the figure
                ' the row-10 posting block posts.
                Dim TokiSonkinGaku As Decimal = 0
                ' This holds the beginning balance of row 9's item only. Row 10's balance is not
                ' read anywhere in this method.
                Dim Temp1_ As Decimal = 0 'B0501の利益積立

                ' The sums are signed. Rows of 30 and -30 give 0, so clear1 can be called even
                ' though individual rows are non-zero.
                For Each Row1 As DataRow In ds.Tables("M_HtsB16x08").Rows
                    tempSonkinGaku += NullReplace.NDec(Row1.Item("SonkinSannyuChokaGaku"))
                Next

                For Each Row1 As DataRow In ds.Tables("M_HtsB16x08").Rows
                    TokiSonkinGaku = TokiSonkinGaku + NullReplace.NDec(Row1.Item("TokiSonkinNinyoGaku"))
                Next

                ' Only row 9's name is looked up. The balance of row 10's item plays no part in
                ' this decision.
                For index = 0 To dtB0501.Rows.Count - 1
                    If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(9).Item("RiekiTsumitateName")) Then
                        Temp1_ = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                        Exit For
                    End If
                Next

                ' Only the beginning balance of row 9's item is tested here. A True result also
                ' skips the row-10 block below, even though that block posts under its own
                ' RiekiTsumitateName.
                If tempSonkinGaku = 0 AndAlso TokiSonkinGaku = 0 AndAlso Temp1_ = 0 Then
                    clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(9).Item("RiekiTsumitateName")), DeleteList)
                    ' A True set here stays in force through the row-9 and row-10 posting blocks,
                    ' since neither resets it. Only the reset before row 11 clears it.
                    TenkiKbn = True
                End If
            End If
#End Region

#Region "利益金額、特定準備金、特別償却準備金"
            ' Posts only for class "1", and only when the row-9 check did not call clear1.
            ' M_HtsB16x08 is checked again because this condition does not depend on the earlier
            ' table test.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(9).Item("TenkiKbn")) AndAlso NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(9).Item("RiekiTsumitateShoriKbn")) = "1" AndAlso TenkiKbn = False Then

                ' The table test is repeated because the condition above can hold even when the
                ' row-9 check was skipped for lack of M_HtsB16x08.
                If ds.Tables.Contains("M_HtsB16x08") Then

                    ' With no rows there is nothing to post. This block also records nothing in
                    ' DeleteList or ChangeList, because those lines sit inside this test.
                    If ds.Tables("M_HtsB16x08").Rows.Count <> 0 Then

                        ' The total is recomputed here instead of reusing tempSonkinGaku, which
                        ' was declared inside the check above and is out of scope.
                        Dim TokiSonkinGaku As Decimal = 0

                        For Each Row1 As DataRow In ds.Tables("M_HtsB16x08").Rows
                            ' KichuZoka is the sum of SonkinSannyuChokaGaku over every row of
                            ' M_HtsB16x08. Example: rows of 30, 0 and 45 give 75.
                            TokiSonkinGaku = TokiSonkinGaku + NullReplace.NDec(Row1.Item("SonkinSannyuChokaGaku"))
                        Next

                        ' On an empty table, whether a row is added depends only on the total,
                        ' since there is no existing row to overwrite.
                        If dtB0501.Rows.Count = 0 Then

                            ' A new row is added only for a non-zero total. Unlike the other
                            ' blocks, makeMeisaiID is called here even on an empty table. Only
                            ' KichuZoka is set, so KichuGensho keeps whatever value a new row
                            ' starts with.
                            If Not TokiSonkinGaku = 0 Then
                                drTbM0030 = dtB0501.NewRow
                                drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                ' This is called on an empty table, so whatever makeMeisaiID
                                ' returns for it becomes this row's number, instead of the fixed 0
                                ' the other blocks write.
                                drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(9).Item("RiekiTsumitateName"))
                                ' The sum is posted with its sign, so rows of 50 and -20 post
                                ' KichuZoka 30.
                                drTbM0030("KichuZoka") = TokiSonkinGaku
                                dtB0501.Rows.Add(drTbM0030)
                            End If

                        Else
                            ' This loop has no ChangeList branch. A match always ends in a plain
                            ' assignment.
                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(9).Item("RiekiTsumitateName")) Then
                                    ' An existing row is overwritten without consulting
                                    ' ChangeList, even when the total is zero. An earlier posting
                                    ' in this call to the same name and column is replaced, not
                                    ' added to.
                                    dtB0501.Rows(index).Item("KichuZoka") = TokiSonkinGaku
                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    ' With a zero total and no matching row, the loop ends with
                                    ' nothing added, yet row 9's name is still entered in
                                    ' DeleteList and ChangeList below.
                                    If Not TokiSonkinGaku = 0 Then
                                        drTbM0030 = dtB0501.NewRow
                                        drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                        drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                        drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                        drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(9).Item("RiekiTsumitateName"))
                                        ' KichuGensho is not set on this appended row either.
                                        drTbM0030("KichuZoka") = TokiSonkinGaku
                                        dtB0501.Rows.Add(drTbM0030)
                                    End If
                                End If
                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(9).Item("RiekiTsumitateName"))) = Nothing
                        ' Recorded after the posting, so a later block with the same name adds to
                        ' this KichuZoka value.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(9).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                    End If
                End If
            End If
#End Region
#Region "前期未納額、期中引取額"
            ' This block runs only when TenkiKbn is still False from the row-9 check. If clear1
            ' was called for row 9's item, row 10 posts nothing, and clear1 is not called for row
            ' 10's item either.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(10).Item("TenkiKbn")) AndAlso NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(10).Item("RiekiTsumitateShoriKbn")) = "2" AndAlso TenkiKbn = False Then

                ' The row-9 and row-10 posting blocks require different classes, "1" and "2", but
                ' both depend on the single row-9 check above. One can post while the other does
                ' nothing.
                If ds.Tables.Contains("M_HtsB16x08") Then

                    If ds.Tables("M_HtsB16x08").Rows.Count <> 0 Then

                        ' This is a fresh local total for row 10. The identically named variable
                        ' in the row-9 block went out of scope at its End If.
                        Dim TokiSonkinGaku As Decimal = 0

                        For Each Row1 As DataRow In ds.Tables("M_HtsB16x08").Rows
                            ' KichuGensho is the sum of TokiSonkinNinyoGaku over every row of
                            ' M_HtsB16x08.
                            TokiSonkinGaku = TokiSonkinGaku + NullReplace.NDec(Row1.Item("TokiSonkinNinyoGaku"))
                        Next

                        ' An empty table gets a row only for a non-zero total.
                        If dtB0501.Rows.Count = 0 Then

                            If Not TokiSonkinGaku = 0 Then
                                drTbM0030 = dtB0501.NewRow
                                drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(10).Item("RiekiTsumitateName"))
                                ' Only KichuGensho is set, so the new row's KichuZoka keeps
                                ' whatever value a new row starts with.
                                drTbM0030("KichuGensho") = TokiSonkinGaku
                                dtB0501.Rows.Add(drTbM0030)
                            End If

                        Else

                            ' As with row 9, a match is overwritten directly and stops the loop at
                            ' the first row with row 10's name.
                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(10).Item("RiekiTsumitateName")) Then
                                    ' Row 10 follows the same rule as row 9. There is no
                                    ' ChangeList check, a zero total still overwrites an existing
                                    ' row, and a new row is added only for a non-zero total.
                                    dtB0501.Rows(index).Item("KichuGensho") = TokiSonkinGaku
                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    ' TokiSonkinNinyoGaku rows of 20 and 15 with no matching row
                                    ' add a row with KichuGensho 35. Rows of 20 and -20 add
                                    ' nothing.
                                    If Not TokiSonkinGaku = 0 Then
                                        drTbM0030 = dtB0501.NewRow
                                        drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                        drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                        drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                        drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(10).Item("RiekiTsumitateName"))
                                        drTbM0030("KichuGensho") = TokiSonkinGaku
                                        dtB0501.Rows.Add(drTbM0030)
                                    End If
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(10).Item("RiekiTsumitateName"))) = Nothing
                        ' Recorded after the posting, so a later block with the same name adds to
                        ' this KichuGensho value.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(10).Item("RiekiTsumitateName")) & "_KichuGensho") = Nothing
                    End If
                End If
            End If
#End Region
#Region "特定同族会社の特別税率の対象となる留保金額"
            ' Row 11 does not reset TenkiKbn inside its own check, so this reset keeps the row-9
            ' result from skipping it.
            TenkiKbn = False

            ' Here the enable test and the class test are joined in one condition, and TenkiKbn is
            ' not reset inside it. The reset above the If does that job.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(11).Item("TenkiKbn")) AndAlso NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateShoriKbn")) = "1" Then

                ' This holds the beginning balance of row 11's item, looked up by its
                ' RiekiTsumitateName.
                Dim Temp1_ As Decimal = 0 'B0501の利益積立
                ' This holds the negated figure only after the zero test. The test itself reads
                ' the stored value directly.
                Dim TokiSonkinSannyuGaku_ As Decimal = 0 '当所留保金額

                For index = 0 To dtB0501.Rows.Count - 1
                    If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateName")) Then
                        Temp1_ = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                        Exit For
                    End If
                Next

                ' M_HtsB14x06 must hold a row; the blocks for rows 11 to 14 all read its Rows(0).
                If NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0).Item("TokiSonkinSannyuGaku")) = 0 AndAlso Temp1_ = 0 Then

                    ' clear1 runs when TokiSonkinSannyuGaku and the balance are both zero.
                    ' Negating zero gives zero, so testing before negation changes nothing.
                    clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateName")), DeleteList)
                    ' The posting below is skipped, and row 11's name gets no DeleteList or
                    ' ChangeList entry from this block.
                    TenkiKbn = True
                End If

                ' Posting runs when either the amount or the balance is non-zero. With the amount
                ' 0 and a balance of 90, KichuZoka 0 is written.
                If TenkiKbn = False Then

                    ' The amount is posted as a negative increase: TokiSonkinSannyuGaku 500
                    ' becomes KichuZoka -500.
                    TokiSonkinSannyuGaku_ = NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0).Item("TokiSonkinSannyuGaku")) * (-1)

                    ' An empty table can only occur here if no earlier block added a row in this
                    ' call.
                    If dtB0501.Rows.Count = 0 Then

                        drTbM0030 = dtB0501.NewRow
                        drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                        drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                        drTbM0030("MeisaiID") = 0 '連番
                        drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateName"))
                        drTbM0030("KichuZoka") = TokiSonkinSannyuGaku_
                        ' The new row carries the negated amount as its increase and zero as its
                        ' decrease.
                        drTbM0030("KichuGensho") = 0D
                        dtB0501.Rows.Add(drTbM0030)
                    Else

                        For index = 0 To (dtB0501.Rows.Count - 1)
                            If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateName")) Then

                                '重複した時
                                If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateName")) & "_KichuZoka") = False Then
                                    ' On the overwrite path, a stored KichuZoka of 200 and a
                                    ' TokiSonkinSannyuGaku of 500 leave -500.
                                    dtB0501.Rows(index).Item("KichuZoka") = TokiSonkinSannyuGaku_
                                Else
                                    ' On the accumulate path, an earlier posting of 100 to the
                                    ' same label's KichuZoka in this call leaves 100 + (-500) =
                                    ' -400.
                                    dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + TokiSonkinSannyuGaku_
                                End If
                                Exit For
                            ElseIf index = dtB0501.Rows.Count - 1 Then
                                drTbM0030 = dtB0501.NewRow
                                drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateName"))
                                drTbM0030("KichuZoka") = TokiSonkinSannyuGaku_
                                drTbM0030("KichuGensho") = 0D
                                dtB0501.Rows.Add(drTbM0030)
                            End If

                        Next
                    End If
                    '転記先のB0501「減価償却超過額」を消さないようにする
                    DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateName"))) = Nothing
                    ' Only the _KichuZoka key is recorded for row 11's name.
                    ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(11).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                End If

            End If
#End Region
#Region "前期から繰り越されたエレベーターの超過負担額"
            ' Row 12 nests its enable and class tests like rows 0 to 6, and resets TenkiKbn inside
            ' the class test.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(12).Item("TenkiKbn")) Then

                'サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateShoriKbn")) = "1" Then

                    ' This clears any True left by row 11's clear1 path before row 12 is tested.
                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next

                    ' TokiEkikinSannyuGaku is posted to KichuZoka with its sign unchanged.
                    If NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0).Item("TokiEkikinSannyuGaku")) = 0 AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        ' The amount is posted as read, so a negative TokiEkikinSannyuGaku of -80
                        ' becomes KichuZoka -80 without being filtered out.
                        TotalGaku = NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0).Item("TokiEkikinSannyuGaku"))

                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateName"))
                            drTbM0030("KichuZoka") = TotalGaku
                            drTbM0030("KichuGensho") = 0D
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateName")) & "_KichuZoka") = False Then

                                        ' On the overwrite path, the stored increase is replaced
                                        ' by TotalGaku.
                                        dtB0501.Rows(index).Item("KichuZoka") = TotalGaku
                                    Else
                                        ' On the accumulate path, an earlier posting of -500 by
                                        ' row 11 under the same label plus 80 here leaves -420.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + TotalGaku
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = TotalGaku
                                    drTbM0030("KichuGensho") = 0D
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateName"))) = Nothing
                        ' The key is recorded so that any later class "1" block under this name
                        ' adds to KichuZoka.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(12).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                    End If

                End If
            End If


#End Region
#Region "損失留保等に係る遅延利息額"
            ' Row 13 is a class "2" block and writes only KichuGensho.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(13).Item("TenkiKbn")) Then

                'サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateShoriKbn")) = "2" Then

                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next

                    ' This is a class "2" block. SonshitsuChoseiTokiSonkinSannyuGaku is posted to
                    ' KichuGensho with its sign unchanged.
                    If NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0).Item("SonshitsuChoseiTokiSonkinSannyuGaku")) = 0 AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        ' TotalGaku takes the amount unchanged, so its sign passes straight to
                        ' KichuGensho.
                        TotalGaku = NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0).Item("SonshitsuChoseiTokiSonkinSannyuGaku"))

                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateName"))
                            ' New rows get increase 0 and the amount as their decrease, matching
                            ' the class "2" column.
                            drTbM0030("KichuZoka") = 0D
                            drTbM0030("KichuGensho") = TotalGaku
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateName")) & "_KichuGensho") = False Then

                                        ' On the overwrite path, only KichuGensho is replaced.
                                        ' KichuZoka on the same row keeps its value.
                                        dtB0501.Rows(index).Item("KichuGensho") = TotalGaku
                                    Else
                                        ' On the accumulate path, KichuGensho adds TotalGaku to a
                                        ' figure posted earlier in this call, for example 35 + 60
                                        ' = 95.
                                        dtB0501.Rows(index).Item("KichuGensho") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuGensho")) + TotalGaku
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = 0D
                                    drTbM0030("KichuGensho") = TotalGaku
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateName"))) = Nothing
                        ' The _KichuGensho key lets rows 14, 18 and 20 accumulate if they share
                        ' this name.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(13).Item("RiekiTsumitateName")) & "_KichuGensho") = Nothing
                    End If

                End If
            End If


#End Region
#Region "利益留保金額に対する負担税額"
            'サインと転記区分を確認する
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(14).Item("TenkiKbn")) Then
                ' Row 14 requires class "2" and posts only KichuGensho.
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateShoriKbn")) = "2" Then

                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next


                    ' The zero test reads the amount before the sign is flipped below. Since
                    ' negating zero gives zero, the outcome is the same either way.
                    If NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0).Item("RiekiChoseiTokiEkikinSannyuGaku")) = 0 AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        ' The amount is posted as a negative decrease:
                        ' RiekiChoseiTokiEkikinSannyuGaku 200 becomes KichuGensho -200.
                        TotalGaku = NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0).Item("RiekiChoseiTokiEkikinSannyuGaku")) * (-1)

                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateName"))
                            drTbM0030("KichuZoka") = 0D
                            ' The negated amount goes to the decrease column, and the increase is
                            ' set to 0.
                            drTbM0030("KichuGensho") = TotalGaku
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateName")) & "_KichuGensho") = False Then
                                        ' On the overwrite path, a stored KichuGensho of 60 and an
                                        ' amount of 200 leave -200.
                                        dtB0501.Rows(index).Item("KichuGensho") = TotalGaku
                                    Else
                                        ' On the accumulate path, an earlier KichuGensho of 50 in
                                        ' this call plus the negated 200 leaves -150.
                                        dtB0501.Rows(index).Item("KichuGensho") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuGensho")) + TotalGaku
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = 0D
                                    drTbM0030("KichuGensho") = TotalGaku
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateName"))) = Nothing
                        ' Only the _KichuGensho key is recorded for row 14's name.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(14).Item("RiekiTsumitateName")) & "_KichuGensho") = Nothing
                    End If

                End If
            End If
#End Region
#Region "附帯税（利子税を含む）の損金不算入額"
            ' Rows 15 and 16 are skipped, and the next block reads row 17 of M_HtsBeppyoAutoTenki.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(17).Item("TenkiKbn")) Then

                'サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateShoriKbn")) = "1" Then

                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next
                    ' This total is local to row 17. Row 18 declares its own over the same source
                    ' table.
                    Dim FutaizeiTanjunTotal As Decimal = 0

                    ' An empty M_HtsB16x10Meisai gives a total of 0, and then only the beginning
                    ' balance decides whether clear1 is called.
                    For Each row1 As DataRow In ds.Tables("M_HtsB16x10Meisai").Rows
                        ' The sum is signed over every row of M_HtsB16x10Meisai. Rows of 60 and
                        ' -10 give 50. That table must exist, or the For Each fails.
                        FutaizeiTanjunTotal += NullReplace.NDec(row1.Item("SashihikiSonkinSanyuChokagaku"))
                    Next


                    ' With no rows in M_HtsB16x10Meisai, the total is 0, and the balance alone
                    ' decides.
                    If FutaizeiTanjunTotal = 0 AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        ' TotalGaku copies the signed sum unchanged, so a total of -25 posts
                        ' KichuZoka -25.
                        TotalGaku = FutaizeiTanjunTotal


                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateName"))
                            ' The new row takes the sum as its increase, with zero as its
                            ' decrease.
                            drTbM0030("KichuZoka") = TotalGaku
                            drTbM0030("KichuGensho") = 0D
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateName")) & "_KichuZoka") = False Then

                                        ' On the overwrite path, the value stored before the call
                                        ' is replaced.
                                        dtB0501.Rows(index).Item("KichuZoka") = TotalGaku
                                    Else
                                        ' On the accumulate path, TotalGaku is added to an earlier
                                        ' KichuZoka posted in this call under the same label.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + TotalGaku
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = TotalGaku
                                    drTbM0030("KichuGensho") = 0D
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateName"))) = Nothing
                        ' Only the _KichuZoka key is recorded for row 17's name.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(17).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                    End If

                End If
            End If


#End Region
#Region "附帯税（利子税を含む）の損金不算入額(還付金不算入額)"
            ' Row 18 reads the same M_HtsB16x10Meisai as row 17 but a different column, so the two
            ' items are cleared or posted independently.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(18).Item("TenkiKbn")) Then

                'サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateShoriKbn")) = "2" Then

                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next
                    ' This is a fresh total, summed over every row of M_HtsB16x10Meisai from the
                    ' start.
                    Dim FutaizeiTanjunTotal As Decimal = 0

                    For Each row1 As DataRow In ds.Tables("M_HtsB16x10Meisai").Rows
                        ' Sums SonkinChokaNinyogaku over the same table as row 17, but posts the
                        ' total to KichuGensho.
                        FutaizeiTanjunTotal += NullReplace.NDec(row1.Item("SonkinChokaNinyogaku"))
                    Next


                    ' Rows of SonkinChokaNinyogaku 40 and -40 give 0, so with a zero balance
                    ' clear1 is called even though the rows are non-zero.
                    If FutaizeiTanjunTotal = 0 AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        ' The signed sum passes to TotalGaku without a sign change.
                        TotalGaku = FutaizeiTanjunTotal


                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateName"))
                            drTbM0030("KichuZoka") = 0D
                            ' The new row takes the sum as its decrease, with zero as its
                            ' increase.
                            drTbM0030("KichuGensho") = TotalGaku
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateName")) Then

                                    '重複した時
                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateName")) & "_KichuGensho") = False Then

                                        dtB0501.Rows(index).Item("KichuGensho") = TotalGaku
                                    Else
                                        ' On the accumulate path, KichuGensho adds the sum to a
                                        ' figure posted earlier in this call under the same label.
                                        dtB0501.Rows(index).Item("KichuGensho") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuGensho")) + TotalGaku
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = 0D
                                    drTbM0030("KichuGensho") = TotalGaku
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateName"))) = Nothing
                        ' Only the _KichuGensho key is recorded for row 18's name.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(18).Item("RiekiTsumitateName")) & "_KichuGensho") = Nothing
                    End If

                End If
            End If


#End Region
#Region "海外投資損失"
            'サインと転記区分を確認する
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(19).Item("TenkiKbn")) Then
                ' Row 19 requires class "1" and writes only KichuZoka.
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateShoriKbn")) = "1" Then

                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next

                    '当所実績
                    Dim Jitsuseki As Decimal = 0
                    '実績を計算
                    For Each row1 As DataRow In ds.Tables("M_HtsSaigaiEkikin").Rows
                        ' Only rows with EkikinSannyuGaku of zero or more count toward KichuZoka
                        ' here. Negative rows belong to the row-20 block. Example: rows of 500,
                        ' -200, 0 and -100 give 500 here and 300 in the row-20 block.
                        If 0 <= NullReplace.NDec(row1.Item("EkikinSannyuGaku")) Then
                            ' A row of exactly 0 passes the test but adds nothing, so only
                            ' positive rows change the total. M_HtsSaigaiEkikin must exist for
                            ' this loop to run.
                            Jitsuseki += NullReplace.NDec(row1.Item("EkikinSannyuGaku"))
                        End If
                    Next

                    ' Jitsuseki is zero when every qualifying row is zero or when no row has a
                    ' non-negative amount.
                    If 0 = Jitsuseki AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        ' Jitsuseki is never negative, so the posted increase is zero or positive.
                        TotalGaku = Jitsuseki
                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateName"))
                            ' The new row takes Jitsuseki as its increase and zero as its
                            ' decrease.
                            drTbM0030("KichuZoka") = TotalGaku
                            drTbM0030("KichuGensho") = 0D
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateName")) Then

                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateName")) & "_KichuZoka") = False Then

                                        dtB0501.Rows(index).Item("KichuZoka") = TotalGaku
                                    Else
                                        ' On the accumulate path, a KichuZoka of 100 already
                                        ' posted in this call under the same label plus Jitsuseki
                                        ' 500 leaves 600.
                                        dtB0501.Rows(index).Item("KichuZoka") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuZoka")) + TotalGaku
                                    End If
                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = TotalGaku
                                    drTbM0030("KichuGensho") = 0D
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateName"))) = Nothing
                        ' Only the _KichuZoka key is recorded for row 19's name.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(19).Item("RiekiTsumitateName")) & "_KichuZoka") = Nothing
                    End If

                End If
            End If


#End Region
#Region "海外投資等損失積立金"
            ' Row 20 reads the same M_HtsSaigaiEkikin rows as row 19. The sign test splits each
            ' row between the two totals, and a zero row adds to neither.
            If NullReplace.NBool(dtHtsBeppyoAutoTenki.Rows(20).Item("TenkiKbn")) Then

                'サインを確認する
                If NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateShoriKbn")) = "2" Then

                    TenkiKbn = False

                    Dim Temp1 As Decimal = 0 'B0501の

                    For index = 0 To dtB0501.Rows.Count - 1
                        If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateName")) Then
                            Temp1 = NullReplace.NDec(dtB0501.Rows(index).Item("KishuTsumitate"))
                            Exit For
                        End If
                    Next

                    '当所実績
                    Dim Jitsuseki As Decimal = 0
                    '実績を計算
                    For Each row1 As DataRow In ds.Tables("M_HtsSaigaiEkikin").Rows
                        ' The strict less-than test leaves out rows of 0, which row 19's test
                        ' already passes without changing its sum.
                        If 0 > NullReplace.NDec(row1.Item("EkikinSannyuGaku")) Then
                            ' Negative amounts are negated, so KichuGensho is posted as a positive
                            ' figure. Example: rows of -200 and -100 give 300.
                            Jitsuseki += NullReplace.NDec(row1.Item("EkikinSannyuGaku")) * -1
                        End If
                    Next

                    ' Jitsuseki is zero when M_HtsSaigaiEkikin has no negative row.
                    If 0 = Jitsuseki AndAlso Temp1 = 0 Then

                        '全て消す
                        clear1(UserContext, ds, NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateName")), DeleteList)
                        TenkiKbn = True
                    End If

                    If TenkiKbn = False Then

                        ' Jitsuseki is never negative here either, so KichuGensho receives zero or
                        ' a positive figure.
                        TotalGaku = Jitsuseki
                        If dtB0501.Rows.Count = 0 Then
                            drTbM0030 = dtB0501.NewRow
                            drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                            drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                            drTbM0030("MeisaiID") = 0 '連番
                            drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateName"))
                            drTbM0030("KichuZoka") = 0D
                            ' The new row takes the negated sum as its decrease and zero as its
                            ' increase.
                            drTbM0030("KichuGensho") = TotalGaku
                            dtB0501.Rows.Add(drTbM0030)
                        Else

                            For index = 0 To (dtB0501.Rows.Count - 1)
                                If NullReplace.NStr(dtB0501.Rows(index).Item("KbnName")) = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateName")) Then

                                    If ChangeList.ContainsKey(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateName")) & "_KichuGensho") = False Then
                                        dtB0501.Rows(index).Item("KichuGensho") = TotalGaku
                                    Else
                                        ' On the accumulate path, an earlier KichuGensho of -150
                                        ' in this call plus 300 leaves 150.
                                        dtB0501.Rows(index).Item("KichuGensho") = NullReplace.NDec(dtB0501.Rows(index).Item("KichuGensho")) + TotalGaku
                                    End If

                                    Exit For
                                ElseIf index = dtB0501.Rows.Count - 1 Then
                                    drTbM0030 = dtB0501.NewRow
                                    drTbM0030("JimushoID") = UserContext.JimushoID '事務所ID
                                    drTbM0030("NaibuID") = UserContext.Komonsaki.NaibuID '内部ID
                                    drTbM0030("MeisaiID") = makeMeisaiID(dtB0501, "MeisaiID") '連番
                                    drTbM0030("KbnName") = NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateName"))
                                    drTbM0030("KichuZoka") = 0D
                                    drTbM0030("KichuGensho") = TotalGaku
                                    dtB0501.Rows.Add(drTbM0030)
                                End If

                            Next
                        End If
                        '転記先のB0501「減価償却超過額」を消さないようにする
                        DeleteList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateName"))) = Nothing
                        ' This is the last ChangeList write. After it, the lists are used only
                        ' through the clear1 calls already made.
                        ChangeList(NullReplace.NStr(dtHtsBeppyoAutoTenki.Rows(20).Item("RiekiTsumitateName")) & "_KichuGensho") = Nothing
                    End If

                End If
            End If

#End Region
            ' Only the local reference is cleared. The table itself stays in ds.
            dtHtsBeppyoAutoTenki = Nothing

            ' Select returns an array, so changing these rows does not disturb the enumeration.
            For Each drTbM0030 In dtB0501.Select("TenkiKbn IS NULL")
                ' Select evaluates its filter against the current row values, so rows added by the
                ' blocks above are included along with rows that were present before the call.
                drTbM0030.Item("TenkiKbn") = DBNull.Value
            Next

            '転記先の次の行に何も入っていない行。消して問題なし
            ds = delete1(UserContext, ds)

            ' Returns the DataSet that delete1 handed back. delete1 runs only after every block,
            ' so it sees the final rows of M_HtsB05x01Meisai.
            Return ds

        Catch ex As Exception
            ' The caught exception is thrown again to the caller. Nothing between the Catch and
            ' this line restores dtB0501.
            Throw ex
        End Try

    End Function
#End Region

End Class
End Namespace
