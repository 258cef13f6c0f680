' Upgrades an office's page-order table, M_HtsTreePageOrder, to the 2015.1 sheet set. With no
' prior data, the given DataSet is stamped with ReleaseVersion 1 and returned as is. Otherwise
' each old row is copied into an empty clone, its MeisaiID and DefaultOrder are shifted to open
' gaps, and renamed sheets get new group names, display names and tooltips. While copying, the
' display flags of four anchor sheets are recorded. Eight new sheets are then added into the gaps;
' each takes a CustomOrder either after its anchor or at a set slot, and every displayed row at or
' past that slot moves down by one.
Imports Jalnorex.Pap05.Hts.Convert.BusinessLogic
Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library

Namespace Global.Jalnorex.Pap05.Hts.Convert.BusinessLogic
    Partial Public Class HtsOrderConvertLogic

#Region "2015.1"

        ''' <summary>
        ''' 別表バージョンアップ処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="originalData">元となるテーブルデータ</param>
        ''' <param name="oldData">以前の版のテーブルデータ</param>
        ''' <returns>更新したDataSet</returns>
        Private Function VersionUpdate2015_1(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal oldData As DataSet) As DataSet

            ' Each flag holds the DisplayKbn of one anchor sheet as read from the old data:
            ' fld1006 from the old HojinB06x08 row, fld8 from HojinB06x06 and fld23 from
            ' HojinB07x03. A flag stays False when the old data has no such row, which sends the
            ' dependent new sheets to their set slots instead of after the anchor.
            Dim fld1006 As Boolean = False
            Dim fld8 As Boolean = False
            Dim fld23 As Boolean = False

            ' Display flag of the FukkoHojinB02 row. When it is set, the first new sheet goes
            ' right after that row, and the set slots of the later new sheets start one lower.
            Dim kbn = False
            'ページオーダーのコピー
            Dim converted As DataSet
            ' Without earlier data there is nothing to migrate. originalData itself is returned,
            ' so the caller's DataSet is changed in place and only ReleaseVersion is touched.
            If IsNothing(oldData) Then
                converted = originalData
                For i As Integer = 0 To converted.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    ' ReleaseVersion 1 is the same value the migration path below puts on every
                    ' copied and added row.
                    converted.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 1
                Next
            Else
                ' Clone copies the table structure but no rows, so the result is built only from
                ' oldData rows plus the sheets added below. Rows of originalData are not carried
                ' over, and the clone's other tables stay empty.
                converted = originalData.Clone
                Dim newRow As DataRow

                ' Sorting by MeisaiID makes the copied rows enter the new table in detail-ID
                ' order, before the IDs are shifted.
                Dim oldRows As DataRow() = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
                For Each old As DataRow In oldRows
                    newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                    ' Copying the whole ItemArray keeps every column of the old row, including its
                    ' JimushoID and CustomOrder; only the columns assigned below change.
                    newRow.ItemArray = old.ItemArray
                    newRow("ReleaseVersion") = 1

                    ' The shifts free exactly the IDs the new sheets take. IDs 10 to 14 become
                    ' free because old 10 and 11 move to 15 and 16. Old 12 to 15 become 18 to 21,
                    ' leaving 17. Old 16 to 25 become 23 to 32, leaving 22. IDs of 26 and up gain
                    ' 8, leaving 33. IDs below 10 are unchanged.
                    Select Case NullReplace.NInt(newRow("MeisaiID"))
                        Case 10 To 11
                            newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 5
                        Case 12 To 15
                            newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 6
                        Case 16 To 25
                            newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 7
                        Case Is >= 26
                            newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 8
                    End Select
                    ' Default orders shift the same way. Old 19 to 25 become 20 to 26, freeing 19.
                    ' Old 26 to 31 become 32 to 37, freeing 27 to 31. Old 32 becomes 39, freeing
                    ' 38, and 33 and up gain 8, freeing 40. These freed values are the
                    ' DefaultOrder of the new rows.
                    Select Case NullReplace.NInt(newRow("DefaultOrder"))
                        Case 19 To 25
                            newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 1
                        Case 26 To 31
                            newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 6
                        Case 32
                            newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 7
                        Case Is >= 33
                            newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 8
                    End Select

                    ' Branches match the name read from the old row, and each row takes at most
                    ' one branch. So the rename chain HojinB06x08 to x09, x09 to x10 and so on
                    ' moves each sheet exactly one step rather than cascading.
                    Select Case NullReplace.NStr(newRow("GroupName"))
                        Case "HojinB03"
                            newRow("DisplayGroupName") = "別表三(一)"
                            newRow("ToolTip") = "別三(一) 特定同族会社の留保金額に対する税額の計算に関する明細書"
                        Case "HojinB06x08"
                            ' Read before the rename, so fld1006 reflects the old HojinB06x08 row.
                            ' From here on that row is named HojinB06x09, which is the row the
                            ' HojinB06x18f insertion looks up later.
                            fld1006 = NullReplace.NBool(newRow("DisplayKbn"))
                            newRow("GroupName") = "HojinB06x09"
                            newRow("DisplayGroupName") = "別表六(九)"
                            newRow("ToolTip") = "別六(九) 試験研究費の増加額等に係る法人税額の特別控除に関する明細書"
                        Case "HojinB06x09"
                            newRow("GroupName") = "HojinB06x10"
                            newRow("DisplayGroupName") = "別表六(十)"
                            newRow("ToolTip") = "別六(十) 試験研究の特別控除における平均売上金額、比較試験研究費等の額の計算に関する明細書"
                        Case "HojinB06x17"
                            newRow("GroupName") = "HojinB06x18"
                            newRow("DisplayGroupName") = "別表六(十八)、旧別表六(十七)"
                            ' This tooltip spans two lines and names both the new and the former
                            ' sheet number.
                            newRow("ToolTip") = "別六(十八) 雇用者の数が増加した場合の法人税額の特別控除に関する明細書" & ControlChars.NewLine & _
                                                "旧別六(十七) 雇用者の数が増加した場合の法人税額の特別控除に関する明細書"
                        Case "HojinB06x18"
                            newRow("GroupName") = "HojinB06x19"
                            newRow("DisplayGroupName") = "別表六(十九)"
                            newRow("ToolTip") = "別六(十九) 国内の設備投資額が増加した場合の機械等に係る法人税額の特別控除に関する明細書"
                        Case "HojinB06x19"
                            newRow("GroupName") = "HojinB06x20"
                            newRow("DisplayGroupName") = "別表六(二十)"
                            newRow("ToolTip") = "別六(二十) 特定中小企業者等が経営改善設備を取得した場合の法人税額の特別控除に関する明細書"
                        Case "HojinB06x20"
                            newRow("GroupName") = "HojinB06x21"
                            newRow("DisplayGroupName") = "別表六(二十一)"
                            newRow("ToolTip") = "別六(二十一) 雇用者給与等支給額が増加した場合の法人税額の特別控除に関する明細書"
                        Case "HojinB06x21"
                            newRow("GroupName") = "HojinB06x22"
                            newRow("DisplayGroupName") = "別表六(二十二)"
                            newRow("ToolTip") = "別六(二十二) 生産性向上設備等を取得した場合の法人税額の特別控除に関する明細書"
                        Case "HojinB06x24"
                            newRow("GroupName") = "HojinB06x25"
                            newRow("DisplayGroupName") = "別表六(二十五)"
                            newRow("ToolTip") = "別六(二十五) 法人税の額から控除される特別控除額に関する明細書"
                        Case "HojinB06x24f"
                            newRow("GroupName") = "HojinB06x25f"
                            newRow("DisplayGroupName") = "別表六(二十五)付表"
                            newRow("ToolTip") = "別六(二十五)付表 前期繰越分に係る法人税額超過構成額に関する明細書"
                        Case "HojinB10x07"
                            ' Unlike the six-series renames, this one and HojinB12x14 move to a
                            ' lower number.
                            newRow("GroupName") = "HojinB10x06"
                            newRow("DisplayGroupName") = "別表十(六)"
                            newRow("ToolTip") = "別十(六) 社会保険診療報酬に係る損金算入、農業生産法人の肉用牛の売却に係る所得又は連結所得の特別控除及び特定の基金に対する負担金等の損金算入に関する明細書"
                        Case "HojinB12x14"
                            newRow("GroupName") = "HojinB12x13"
                            newRow("DisplayGroupName") = "別表十二(十三)"
                            newRow("ToolTip") = "別十二(十三) 特別修繕準備金の損金算入に関する明細書"
                        Case "HojinB06x06"
                            ' These last cases only record display flags; their rows keep their
                            ' names and text.
                            fld8 = NullReplace.NBool(newRow("DisplayKbn"))
                        Case "HojinB07x03"
                            fld23 = NullReplace.NBool(newRow("DisplayKbn"))
                        Case "FukkoHojinB02"
                            kbn = NullReplace.NBool(newRow("DisplayKbn"))
                    End Select

                    converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                Next

                ' First new sheet is HojinB08x01f, with MeisaiID 33 and DefaultOrder 19 from the
                ' gaps opened above. It is always displayed and stamped with the current user's
                ' JimushoID.
                newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                newRow("JimushoID") = userContext.JimushoID
                newRow("MeisaiID") = 33
                newRow("ReleaseVersion") = 1
                newRow("DefaultOrder") = 19
                newRow("DisplayKbn") = True

                ' If FukkoHojinB02 is not displayed, the sheet goes to the top of the custom
                ' order. Otherwise it takes the slot directly after that row, read from its
                ' current CustomOrder.
                If Not kbn Then
                    newRow("CustomOrder") = 1
                Else
                    Dim lstDrAct As DataRow() = converted.Tables("M_HtsTreePageOrder").Select("GroupName = 'FukkoHojinB02'")
                    newRow("CustomOrder") = NullReplace.NInt(lstDrAct(0)("CustomOrder")) + 1
                End If

                newRow("GroupName") = "HojinB08x01f"
                newRow("DisplayGroupName") = "別表八(一)付表"
                newRow("ToolTip") = "別八(一)付表 受取配当等の額の明細"
                converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                ' Makes room for the new row. Every displayed row at or past the new CustomOrder
                ' moves down one, while the new row, excluded by its group name, keeps its value.
                ' Hidden rows (DisplayKbn False) are not renumbered. Example: inserting at 5 when
                ' rows sit at 5 and 6 moves them to 6 and 7.
                Dim lstDr As DataRow() = converted.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB08x01f')", NullReplace.NInt(newRow("CustomOrder"))))
                For Each dr As DataRow In lstDr
                    dr("CustomOrder") = NullReplace.NInt(dr("CustomOrder")) + 1
                Next
                'L1 6-8-2
                newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                newRow("JimushoID") = userContext.JimushoID
                newRow("MeisaiID") = 10
                newRow("ReleaseVersion") = 1
                newRow("DefaultOrder") = 27
                newRow("DisplayKbn") = True
                ' When HojinB07x03 is hidden, the five foreign-tax sheets added here and below
                ' take slots 2 to 6, or 1 to 5 when kbn is set. When it is displayed, they take
                ' its CustomOrder plus 1 to 5 and sit together right after it. Example:
                ' HojinB07x03 at 9 gives 10 to 14, and earlier sheets of the block keep their
                ' numbers because each insertion only pushes rows at or past its own slot.
                If Not fld23 Then
                    If Not kbn Then
                        newRow("CustomOrder") = 2
                    Else
                        newRow("CustomOrder") = 1
                    End If
                Else
                    ' The anchor's order is read afresh because the earlier insertion may have
                    ' moved it. fld23 is only True when a HojinB07x03 row was copied, so this
                    ' lookup has a row to read.
                    Dim lstDrAct As DataRow() = converted.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB07x03'")
                    newRow("CustomOrder") = NullReplace.NInt(lstDrAct(0)("CustomOrder")) + 1
                End If
                newRow("GroupName") = "HojinB06x02"
                newRow("DisplayGroupName") = "別表六(二)"
                newRow("ToolTip") = "別六(二) 外国税額の控除に関する明細書"
                converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                ' The renumbering is repeated after each insertion, so the next sheet's slot is
                ' computed against current orders.
                lstDr = converted.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x02')", NullReplace.NInt(newRow("CustomOrder"))))
                For Each dr As DataRow In lstDr
                    dr("CustomOrder") = NullReplace.NInt(dr("CustomOrder")) + 1
                Next

                'L1 6-8-2-2
                newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                newRow("JimushoID") = userContext.JimushoID
                ' MeisaiID 14 here, 10 above and 11 to 13 below fill the five low IDs freed by the
                ' shift. Their DefaultOrders 27 to 31 fill the freed block in the same way.
                newRow("MeisaiID") = 14
                newRow("ReleaseVersion") = 1
                newRow("DefaultOrder") = 28
                newRow("DisplayKbn") = True
                If Not fld23 Then
                    If Not kbn Then
                        newRow("CustomOrder") = 3
                    Else
                        newRow("CustomOrder") = 2
                    End If
                Else
                    Dim lstDrAct As DataRow() = converted.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB07x03'")
                    ' Plus 2 places this sheet directly behind HojinB06x02, which took the
                    ' anchor's order plus 1.
                    newRow("CustomOrder") = NullReplace.NInt(lstDrAct(0)("CustomOrder")) + 2
                End If
                newRow("GroupName") = "HojinB06x04"
                newRow("DisplayGroupName") = "別表六(四)"
                newRow("ToolTip") = "別六(四) 控除対象外国法人税額又は個別控除対象外国法人税額に関する明細書"
                converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                lstDr = converted.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x04')", NullReplace.NInt(newRow("CustomOrder"))))
                For Each dr As DataRow In lstDr
                    dr("CustomOrder") = NullReplace.NInt(dr("CustomOrder")) + 1
                Next

                'L1 6-8-2-3
                newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                newRow("JimushoID") = userContext.JimushoID
                newRow("MeisaiID") = 11
                newRow("ReleaseVersion") = 1
                newRow("DefaultOrder") = 29
                newRow("DisplayKbn") = True
                If Not fld23 Then
                    If Not kbn Then
                        newRow("CustomOrder") = 4
                    Else
                        newRow("CustomOrder") = 3
                    End If
                Else
                    Dim lstDrAct As DataRow() = converted.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB07x03'")
                    newRow("CustomOrder") = NullReplace.NInt(lstDrAct(0)("CustomOrder")) + 3
                End If
                newRow("GroupName") = "HojinB06x02x02"
                newRow("DisplayGroupName") = "別表六(二の二)"
                newRow("ToolTip") = "別六(二の二) 当期の控除対象外国法人税額又は個別控除対象外国法人税額に関する明細書"
                converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                lstDr = converted.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x02x02')", NullReplace.NInt(newRow("CustomOrder"))))
                For Each dr As DataRow In lstDr
                    dr("CustomOrder") = NullReplace.NInt(dr("CustomOrder")) + 1
                Next

                'L1 6-8-2-4
                newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                newRow("JimushoID") = userContext.JimushoID
                newRow("MeisaiID") = 12
                newRow("ReleaseVersion") = 1
                newRow("DefaultOrder") = 30
                newRow("DisplayKbn") = True
                If Not fld23 Then
                    If Not kbn Then
                        newRow("CustomOrder") = 5
                    Else
                        newRow("CustomOrder") = 4
                    End If
                Else
                    Dim lstDrAct As DataRow() = converted.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB07x03'")
                    newRow("CustomOrder") = NullReplace.NInt(lstDrAct(0)("CustomOrder")) + 4
                End If
                newRow("GroupName") = "HojinB06x03"
                newRow("DisplayGroupName") = "別表六(三)"
                newRow("ToolTip") = "別六(三) 外国税額の繰越控除余裕額又は繰越控除限度超過額等の計算に関する明細書"
                converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                lstDr = converted.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x03')", NullReplace.NInt(newRow("CustomOrder"))))
                For Each dr As DataRow In lstDr
                    dr("CustomOrder") = NullReplace.NInt(dr("CustomOrder")) + 1
                Next

                'L1 6-8-2-5
                newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                newRow("JimushoID") = userContext.JimushoID
                newRow("MeisaiID") = 13
                newRow("ReleaseVersion") = 1
                newRow("DefaultOrder") = 31
                newRow("DisplayKbn") = True
                If Not fld23 Then
                    If Not kbn Then
                        newRow("CustomOrder") = 6
                    Else
                        newRow("CustomOrder") = 5
                    End If
                Else
                    Dim lstDrAct As DataRow() = converted.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB07x03'")
                    newRow("CustomOrder") = NullReplace.NInt(lstDrAct(0)("CustomOrder")) + 5
                End If
                newRow("GroupName") = "HojinB06x03fx01"
                newRow("DisplayGroupName") = "別表六(三)付表一"
                newRow("ToolTip") = "別六(三)付表一 地方税の控除限度額の計算の特例に関する明細書"
                converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                lstDr = converted.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x03fx01')", NullReplace.NInt(newRow("CustomOrder"))))
                For Each dr As DataRow In lstDr
                    dr("CustomOrder") = NullReplace.NInt(dr("CustomOrder")) + 1
                Next

                'L1 6-8-1-1
                newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                newRow("JimushoID") = userContext.JimushoID
                newRow("MeisaiID") = 17
                newRow("ReleaseVersion") = 1
                newRow("DefaultOrder") = 38
                newRow("DisplayKbn") = True
                ' HojinB06x08 follows HojinB06x06 when that sheet is displayed. Otherwise its slot
                ' is 7, less 1 when kbn is set and less 5 when fld23 is set, because those cases
                ' move HojinB08x01f or the five foreign-tax sheets away from the top. Example: kbn
                ' False and fld23 True give 2.
                If Not fld8 Then
                    If Not kbn Then
                        If Not fld23 Then
                            newRow("CustomOrder") = 7
                        Else
                            newRow("CustomOrder") = 2
                        End If
                    Else
                        If Not fld23 Then
                            newRow("CustomOrder") = 6
                        Else
                            newRow("CustomOrder") = 1
                        End If
                    End If
                Else
                    ' The row still named HojinB06x06 is used, since no rename touches that name.
                    Dim lstDrAct As DataRow() = converted.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x06'")
                    newRow("CustomOrder") = NullReplace.NInt(lstDrAct(0)("CustomOrder")) + 1
                End If
                newRow("GroupName") = "HojinB06x08"
                newRow("DisplayGroupName") = "別表六(八)"
                newRow("ToolTip") = "別六(八) 特別試験研究費の額に係る法人税額の特別控除に関する明細書"

                '追加
                converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                lstDr = converted.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x08')", NullReplace.NInt(newRow("CustomOrder"))))

                For Each dr As DataRow In lstDr
                    dr("CustomOrder") = NullReplace.NInt(dr("CustomOrder")) + 1
                Next

                'L1 6-8-1-2
                newRow = converted.Tables("M_HtsTreePageOrder").NewRow
                newRow("JimushoID") = userContext.JimushoID
                newRow("MeisaiID") = 22
                newRow("ReleaseVersion") = 1
                newRow("DefaultOrder") = 40
                newRow("DisplayKbn") = True
                ' The set slot here follows the same pattern: start from 8, then subtract 1 for
                ' kbn, 5 for fld23 and 1 for fld8. fld8 counts because HojinB06x08 then sits after
                ' HojinB06x06 rather than among the top slots. Example: kbn True, fld23 True and
                ' fld8 False give 8 - 1 - 5 = 2.
                If Not fld1006 Then
                    If Not kbn Then
                        If Not fld23 Then
                            If Not fld8 Then
                                newRow("CustomOrder") = 8
                            Else
                                newRow("CustomOrder") = 7
                            End If
                        Else
                            If Not fld8 Then
                                newRow("CustomOrder") = 3
                            Else
                                newRow("CustomOrder") = 2
                            End If
                        End If
                    Else
                        If Not fld23 Then
                            If Not fld8 Then
                                newRow("CustomOrder") = 7
                            Else
                                newRow("CustomOrder") = 6
                            End If
                        Else
                            If Not fld8 Then
                                newRow("CustomOrder") = 2
                            Else
                                newRow("CustomOrder") = 1
                            End If
                        End If
                    End If
                Else
                    ' The anchor HojinB06x09 is the row renamed from the old HojinB06x08, whose
                    ' flag is fld1006.
                    Dim lstDrAct As DataRow() = converted.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x09'")
                    newRow("CustomOrder") = NullReplace.NInt(lstDrAct(0)("CustomOrder")) + 1
                End If

                newRow("GroupName") = "HojinB06x18f"
                newRow("DisplayGroupName") = "別表六(十八)付表"
                newRow("ToolTip") = "別六(十八)付表 給与等支給額及び比較給与等支給額の計算に関する明細書"
                converted.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                lstDr = converted.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x18f')", NullReplace.NInt(newRow("CustomOrder"))))

                For Each dr As DataRow In lstDr
                    dr("CustomOrder") = NullReplace.NInt(dr("CustomOrder")) + 1
                Next

            End If
            ' On the migration path this is a new DataSet holding only the page-order rows built
            ' above. On the first path it is the caller's own object.
            Return converted

        End Function

#End Region

    End Class
End Namespace
