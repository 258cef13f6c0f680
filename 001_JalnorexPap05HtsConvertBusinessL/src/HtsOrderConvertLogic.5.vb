' Migrates the per-office tree-page ordering data (the M_HtsTreePageOrder table) between release
' versions. Each step either only stamps a version on initial data, or rebuilds the table from
' older rows. A rebuild shifts MeisaiID and DefaultOrder values to make room for new entries,
' renames or retires some groups, and renumbers the custom order of displayed rows. It then
' inserts new entries next to a related row, or at the top when that row is hidden.
' VersionUpdate2019 reads the stored ReleaseVersion once and then applies the version 1 and
' version 2 steps in sequence, so one call can move data through both versions.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.NullReplace


Partial Public Class HtsOrderConvertLogic

#Region "バージョンアップ"

    ''' <summary>
    ''' Without oldData, this stamps version 1 onto originalData and returns the same object.
    ''' Otherwise it builds a fresh table from oldData's rows and adds three new entries, each with
    ''' JimushoID taken from userContext. The three flags below record whether the related old rows
    ''' were displayed, and decide where each new entry is placed.
    ''' </summary>
    Private Function VersionUpdate2018_1(ByVal userContext As Framework.Data.UserContextData, _
                                         ByVal originalData As DataSet, _
                                         ByVal oldData As DataSet) As DataSet

        ' 別三(一)を表示するか？
        Dim displayKbnB03x01 As Boolean = False

        ' 別六(二十一)を表示するか？
        Dim displayKbnB06x21 As Boolean = False

        ' 別六(二十三)を表示するか？
        Dim displayKbnB06x23 As Boolean = False

        ' Initial data is changed in place, with no copy, so the caller's DataSet is what gets
        ' returned.
        If IsNothing(oldData) Then
            ' 初期データにバージョン1を付与する

            Dim destData As DataSet = originalData
            For i As Integer = 0 To destData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                destData.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 1
            Next

            Return destData
        Else
            ' データをコピー（スキーマのみコピーする）
            Dim destData As DataSet = originalData.Clone()

            ' 旧データの明細ID昇順にデータを登録する
            Dim oldRows() As DataRow = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
            ' Walking rows by ascending MeisaiID fixes the order in which the rows are appended to
            ' the new table.
            For Each oldRow As DataRow In oldRows

                Dim groupName As String = NStr(oldRow("GroupName"))
                ' Any existing HojinB06x24 row is dropped, so no row with that group name survives
                ' the rebuild.
                If groupName = "HojinB06x24" Then
                    ' 別六(二十四)は追加なのでスキップする
                    Continue For
                End If

                Dim newRow As DataRow = destData.Tables("M_HtsTreePageOrder").NewRow()
                ' Copying the whole ItemArray carries JimushoID, DisplayKbn and CustomOrder over
                ' unchanged. Only the columns assigned below differ from the old row.
                newRow.ItemArray = oldRow.ItemArray
                newRow("ReleaseVersion") = 1

                ' メニュー項目の追加に伴い明細IDをずらす
                Select Case NInt(newRow("MeisaiID"))
                    ' The shift leaves MeisaiID 5 and 25 unused (old 4 stays 4 and old 5 becomes
                    ' 6; old 23 becomes 24 and old 24 becomes 26), and those are the IDs given to
                    ' the first two inserted rows.
                    Case 5 To 23
                        newRow("MeisaiID") = NInt(newRow("MeisaiID")) + 1
                    Case Is >= 24
                        newRow("MeisaiID") = NInt(newRow("MeisaiID")) + 2
                End Select

                ' メニュー項目の追加に伴いデフォルト順をずらす
                Select Case NInt(newRow("DefaultOrder"))
                    ' The shift leaves DefaultOrder 41 and 48 unused (old 40 stays 40 and old 41
                    ' becomes 42; old 46 becomes 47 and old 47 becomes 49). The third and first
                    ' inserted rows take those values.
                    Case 41 To 46
                        newRow("DefaultOrder") = NInt(newRow("DefaultOrder")) + 1
                    Case Is >= 47
                        newRow("DefaultOrder") = NInt(newRow("DefaultOrder")) + 2
                End Select

                ' The flags are read from the old row, so each one reflects that row's DisplayKbn
                ' before any rename. If a group appears more than once, the last row read sets the
                ' flag.
                Select Case NStr(newRow("GroupName"))
                    Case "HojinB03"
                        displayKbnB03x01 = NBool(oldRow("DisplayKbn"))
                    Case "HojinB06x09"
                        '別六(九)のツールチップ変更
                        newRow("ToolTip") = "別六(九) 平均売上金額の100分の10に相当する金額を超える試験研究費の額に係る法人税額の特別控除に関する明細書"
                    Case "HojinB06x10"
                        '別六(十)のツールチップ変更
                        newRow("ToolTip") = "別六(十) 試験研究費を行った場合の法人税額の特別控除における比較試験研究費の額及び平均売上金額の計算に関する明細書"
                    ' Renamed rows keep their MeisaiID and order values apart from the shifts
                    ' above; only their names and tooltip change.
                    Case "HojinB06x12"
                        '別六(十二)を(十三)に変更
                        newRow("GroupName") = "HojinB06x13"
                        newRow("DisplayGroupName") = "別表六(十三)"
                        newRow("ToolTip") = "別六(十三) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"
                    Case "HojinB06x21"
                        displayKbnB06x21 = NBool(oldRow("DisplayKbn"))
                    Case "HojinB06x23"
                        '別六(二十三)のツールチップ変更
                        newRow("ToolTip") = "別六(二十三) 雇用者給与等支給額が増加した場合又は給与等の引上げ及び設備投資を行った場合の法人税額の特別控除に関する明細書"
                        displayKbnB06x23 = NBool(oldRow("DisplayKbn"))
                    Case "HojinB06x27"
                        '別六(二十七)を(二十八)に変更
                        newRow("GroupName") = "HojinB06x28"
                        newRow("DisplayGroupName") = "別表六(二十八)"
                        newRow("ToolTip") = "別六(二十八) 法人税の額から控除される特別控除額に関する明細書"
                    Case "HojinB06x27f"
                        '別六(二十七)付表を(二十八)付表に変更
                        newRow("GroupName") = "HojinB06x28f"
                        newRow("DisplayGroupName") = "別表六(二十八)付表"
                        newRow("ToolTip") = "別六(二十八)付表 前期繰越分に係る調整前法人税額超過構成額に関する明細書"
                End Select

                destData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
            Next

            ' 表示区分ONの帳票のカスタム並び順を1から振り直す
            Dim selectedRows() As DataRow = destData.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "CustomOrder ASC")

            ' After this loop, displayed rows hold CustomOrder 1..n with no gaps or ties, which is
            ' what the positional inserts below rely on. For example, displayed orders 2, 7 and 9
            ' become 1, 2 and 3.
            For i As Int32 = 0 To selectedRows.Length - 1
                selectedRows(i)("CustomOrder") = i + 1
            Next

            ' 「別表三(一)付表」を追加
            Dim newRow01 As DataRow = destData.Tables("M_HtsTreePageOrder").NewRow()
            newRow01("JimushoID") = userContext.JimushoID
            newRow01("MeisaiID") = 5
            newRow01("ReleaseVersion") = 1
            newRow01("DefaultOrder") = 48
            newRow01("DisplayKbn") = True
            Dim selectedRows01() As DataRow
            ' If the old HojinB03 row was hidden, the new row goes to position 1. Otherwise it
            ' takes HojinB03's current position, and the shift below pushes HojinB03 down one
            ' place, so the new row sits just before it.
            If Not displayKbnB03x01 Then
                newRow01("CustomOrder") = 1
            Else
                selectedRows01 = destData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB03'")
                ' The flag is true only when an old HojinB03 row was displayed, so this select
                ' finds that row with a renumbered CustomOrder.
                newRow01("CustomOrder") = NInt(selectedRows01(0)("CustomOrder"))
            End If
            newRow01("GroupName") = "HojinB03x01f"
            newRow01("DisplayGroupName") = "別表三(一)付表"
            newRow01("ToolTip") = "別三(一)付表 特定同族会社の留保金額から控除する留保控除額の計算に関する明細書"
            destData.Tables("M_HtsTreePageOrder").Rows.Add(newRow01)
            ' Every other displayed row at or after the new position moves down by one, which
            ' keeps the orders contiguous. For example, with the new row at 3, rows at 3, 4 and 5
            ' become 4, 5 and 6. The group-name exclusion keeps the inserted row itself from
            ' moving.
            selectedRows01 = destData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB03x01f'))", newRow01("CustomOrder")))
            For Each row01 As DataRow In selectedRows01
                row01("CustomOrder") = NInt(row01("CustomOrder")) + 1
            Next

            ' 「別表六(二十二)」を追加
            Dim newRow02 As DataRow = destData.Tables("M_HtsTreePageOrder").NewRow()
            newRow02("JimushoID") = userContext.JimushoID
            newRow02("MeisaiID") = 25
            newRow02("ReleaseVersion") = 1
            newRow02("DefaultOrder") = 44
            newRow02("DisplayKbn") = True
            Dim selectedRows02() As DataRow
            ' Unlike the first insert, this one adds 1 to HojinB06x21's position, so the new row
            ' follows it. For example, HojinB06x21 at 6 gives the new row 7, and the old 7 and
            ' later rows shift to 8 and beyond.
            If Not displayKbnB06x21 Then
                newRow02("CustomOrder") = 1
            Else
                selectedRows02 = destData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x21'")
                newRow02("CustomOrder") = NInt(selectedRows02(0)("CustomOrder")) + 1
            End If
            newRow02("GroupName") = "HojinB06x22"
            newRow02("DisplayGroupName") = "別表六(二十二)"
            newRow02("ToolTip") = "別六(二十二) 中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書"
            destData.Tables("M_HtsTreePageOrder").Rows.Add(newRow02)
            selectedRows02 = destData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x22'))", newRow02("CustomOrder")))
            For Each row02 As DataRow In selectedRows02
                row02("CustomOrder") = NInt(row02("CustomOrder")) + 1
            Next

            ' 「別表六(二十三)付表一」を追加
            Dim newRow03 As DataRow = destData.Tables("M_HtsTreePageOrder").NewRow()
            newRow03("JimushoID") = userContext.JimushoID
            newRow03("MeisaiID") = 27
            newRow03("ReleaseVersion") = 1
            newRow03("DefaultOrder") = 41
            newRow03("DisplayKbn") = True
            Dim selectedRows03() As DataRow
            ' When the flag is false, the row is again placed at 1. Each top insert pushes the
            ' earlier top inserts down, so hidden-related new rows end up in reverse insertion
            ' order at the top.
            If Not displayKbnB06x23 Then
                newRow03("CustomOrder") = 1
            Else
                selectedRows03 = destData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x23'")
                ' Taking HojinB06x23's own position, with no +1, places this entry immediately
                ' before that row once the shift below runs.
                newRow03("CustomOrder") = NInt(selectedRows03(0)("CustomOrder"))
            End If
            newRow03("GroupName") = "HojinB06x23fx01"
            newRow03("DisplayGroupName") = "別表六(二十三)付表一"
            newRow03("ToolTip") = "別六(二十三)付表一 給与等支給額、当期償却費総額及び比較教育訓練費の額の計算に関する明細書"
            destData.Tables("M_HtsTreePageOrder").Rows.Add(newRow03)
            selectedRows03 = destData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x23fx01'))", newRow03("CustomOrder")))
            For Each row03 As DataRow In selectedRows03
                row03("CustomOrder") = NInt(row03("CustomOrder")) + 1
            Next

            Return destData
        End If

    End Function


    ''' <summary>
    ''' Builds version 2 from originalData alone. The branch is chosen by the ReleaseVersion of the
    ''' first row, so the table must hold at least one row.
    ''' </summary>
    Private Function VersionUpdate2018_2(ByVal userContext As Framework.Data.UserContextData, _
                                         ByVal originalData As DataSet) As DataSet

        ' 別六(二十三)を表示するか？
        Dim displayKbnB06x23 As Boolean = False

        ' 別六(六)を表示するか？
        Dim displayKbnB06x06 As Boolean = False

        ' 六号五の六を表示するか？
        Dim displayKbnChiho06x05x06 As Boolean = False

        ' A stored version of 0 marks initial data. It is stamped with 2 in place and returned
        ' unchanged otherwise.
        If NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 Then
            ' 初期データにバージョン2を付与する

            Dim destData As DataSet = originalData
            For i As Integer = 0 To destData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                destData.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 2
            Next

            Return destData
        Else
            ' データをコピー（スキーマのみコピーする）
            Dim destData As DataSet = originalData.Clone()

            ' 旧データの明細ID降順にデータを登録する
            Dim oldRows() As DataRow = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")
            ' Rows are appended in descending MeisaiID order, the reverse of the version 1
            ' rebuild.
            For Each oldRow As DataRow In oldRows

                Dim groupName As String = NStr(oldRow("GroupName"))
                ' Both retired groups are left out entirely, so their MeisaiID slots are not
                ' carried into the new table.
                If groupName = "HojinB06x19" Then
                    ' 別六(十九)は廃止なのでスキップする
                    Continue For
                ElseIf groupName = "HojinB06x19f" Then
                    '別六(十九)付表は廃止なのでスキップする
                    Continue For
                End If

                Dim newRow As DataRow = destData.Tables("M_HtsTreePageOrder").NewRow()
                newRow.ItemArray = oldRow.ItemArray
                newRow("ReleaseVersion") = 2

                ' メニュー項目の増減に伴い明細IDをずらす
                Select Case NInt(newRow("MeisaiID"))
                    ' Old 24..27 become 22..25, old 28..29 become 27..28, and old 66 and above
                    ' move up by one. That leaves MeisaiID 26, 29 and 66 unused for the three
                    ' inserted rows.
                    Case 24 To 27
                        newRow("MeisaiID") = NInt(newRow("MeisaiID")) - 2
                    Case 28 To 29
                        newRow("MeisaiID") = NInt(newRow("MeisaiID")) - 1
                    Case Is >= 66
                        newRow("MeisaiID") = NInt(newRow("MeisaiID")) + 1

                End Select

                ' メニュー項目の増減に伴いデフォルト順をずらす
                Select Case NInt(newRow("DefaultOrder"))
                    ' A Case with several clauses matches any of them. Old 36..38 become 37..39,
                    ' old 41..42 become 40..41, and old 62 and above move up by one, which frees
                    ' DefaultOrder 36, 42 and 62 for the inserted rows.
                    Case 36 To 38, Is >= 62
                        newRow("DefaultOrder") = NInt(newRow("DefaultOrder")) + 1
                    Case 41 To 42
                        newRow("DefaultOrder") = NInt(newRow("DefaultOrder")) - 1
                End Select

                Select Case NStr(newRow("GroupName"))
                    Case "HojinB06x23"
                        '別六二三
                        displayKbnB06x23 = NBool(oldRow("DisplayKbn"))
                    Case "HojinB06x06"
                        '別六六
                        displayKbnB06x06 = NBool(oldRow("DisplayKbn"))
                    Case "Chiho06x05x06"
                        '六号五の六
                        displayKbnChiho06x05x06 = NBool(oldRow("DisplayKbn"))

                End Select

                destData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
            Next

            ' 表示区分ONの帳票のカスタム並び順を1から振り直す
            Dim selectedRows() As DataRow = destData.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "CustomOrder ASC")

            ' This gives the same gap-free 1..n renumbering as in the version 1 rebuild, so the
            ' position arithmetic below works on contiguous values.
            For i As Int32 = 0 To selectedRows.Length - 1
                selectedRows(i)("CustomOrder") = i + 1
            Next

            ' 「別表六(二十四)」を追加
            Dim newRow01 As DataRow = destData.Tables("M_HtsTreePageOrder").NewRow()
            newRow01("JimushoID") = userContext.JimushoID
            newRow01("MeisaiID") = 26
            newRow01("ReleaseVersion") = 2
            newRow01("DefaultOrder") = 42
            newRow01("DisplayKbn") = True
            Dim selectedRows01() As DataRow
            If Not displayKbnB06x23 Then
                newRow01("CustomOrder") = 1
            Else
                selectedRows01 = destData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x23'")
                ' The +1 places HojinB06x24 right after HojinB06x23. For example, HojinB06x23 at 5
                ' gives the new row 6.
                newRow01("CustomOrder") = NInt(selectedRows01(0)("CustomOrder")) + 1
            End If
            newRow01("GroupName") = "HojinB06x24"
            newRow01("DisplayGroupName") = "別表六(二十四)"
            newRow01("ToolTip") = "別六(二十四) 中小企業者等が給与等の引上げを行った場合の法人税額の特別控除に関する明細書"
            destData.Tables("M_HtsTreePageOrder").Rows.Add(newRow01)
            selectedRows01 = destData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x24'))", NInt(newRow01("CustomOrder"))))
            For Each row01 As DataRow In selectedRows01
                row01("CustomOrder") = NInt(row01("CustomOrder")) + 1
            Next

            ' 「別表六(二十九)」を追加
            Dim newRow02 As DataRow = destData.Tables("M_HtsTreePageOrder").NewRow()
            newRow02("JimushoID") = userContext.JimushoID
            newRow02("MeisaiID") = 29
            newRow02("ReleaseVersion") = 2
            newRow02("DefaultOrder") = 36
            newRow02("DisplayKbn") = True
            Dim selectedRows02() As DataRow
            ' When HojinB06x06 is hidden, this row goes near the top but after any earlier top
            ' insert. It takes 2 if HojinB06x24 was put at 1 (HojinB06x23 hidden), and 1
            ' otherwise.
            If Not displayKbnB06x06 Then
                If Not displayKbnB06x23 Then
                    newRow02("CustomOrder") = 2
                Else
                    newRow02("CustomOrder") = 1
                End If
            Else
                selectedRows02 = destData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x06'")
                ' With HojinB06x06 displayed, this row takes HojinB06x06's position, and the shift
                ' below places it directly before that row.
                newRow02("CustomOrder") = NInt(selectedRows02(0)("CustomOrder"))
            End If
            newRow02("GroupName") = "HojinB06x29"
            newRow02("DisplayGroupName") = "別表六(二十九)"
            newRow02("ToolTip") = "別六(二十九) 特定税額控除規定の適用可否の判定に関する明細書"
            destData.Tables("M_HtsTreePageOrder").Rows.Add(newRow02)
            selectedRows02 = destData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x29'))", NInt(newRow02("CustomOrder"))))
            For Each row02 As DataRow In selectedRows02
                row02("CustomOrder") = NInt(row02("CustomOrder")) + 1
            Next

            ' 「第六号様式別表五の六の二」を追加
            Dim newRow03 As DataRow = destData.Tables("M_HtsTreePageOrder").NewRow()
            newRow03("JimushoID") = userContext.JimushoID
            newRow03("MeisaiID") = 66
            newRow03("ReleaseVersion") = 2
            newRow03("DefaultOrder") = 62
            newRow03("DisplayKbn") = True
            Dim selectedRows03() As DataRow
            If Not displayKbnChiho06x05x06 Then
                ' The top position equals one plus the number of earlier inserts that went to the
                ' top, so all top inserts keep their insertion order. Both flags false gives 3,
                ' exactly one false gives 2, and neither false gives 1.
                If Not displayKbnB06x06 AndAlso Not displayKbnB06x23 Then
                    newRow03("CustomOrder") = 3
                ElseIf (Not displayKbnB06x06 OrElse Not displayKbnB06x23) Then
                    newRow03("CustomOrder") = 2
                Else
                    newRow03("CustomOrder") = 1
                End If
            Else
                selectedRows03 = destData.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho06x05x06'")
                ' With Chiho06x05x06 displayed, the new row is placed right after it.
                newRow03("CustomOrder") = NInt(selectedRows03(0)("CustomOrder")) + 1
            End If
            newRow03("GroupName") = "Chiho06x05x06x02"
            newRow03("DisplayGroupName") = "第六号様式別表五の六の二"
            newRow03("ToolTip") = "六号五の六の二 給与等の引上げ及び設備投資を行った場合の付加価値額の控除に関する明細書"
            destData.Tables("M_HtsTreePageOrder").Rows.Add(newRow03)
            ' The shift mirrors the earlier inserts, and the exclusion keeps the newly added row
            ' in place.
            selectedRows03 = destData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('Chiho06x05x06x02'))", NInt(newRow03("CustomOrder"))))
            For Each row03 As DataRow In selectedRows03
                row03("CustomOrder") = NInt(row03("CustomOrder")) + 1
            Next

            Return destData
        End If

    End Function


    ''' <summary>
    ''' Applies the version 1 and version 2 steps in order up to toVersion. The starting version
    ''' comes from the first row of originalData, and oldData, when present, supplies earlier rows
    ''' for the version 1 step.
    ''' </summary>
    Private Function VersionUpdate2019(ByVal userContext As Framework.Data.UserContextData, _
                                       ByVal originalData As DataSet, _
                                       ByVal oldData As DataSet, _
                                       ByVal toVersion As Int32) As DataSet


        ' 現在のデータのバージョン
        Dim originalVersion As Int32 = NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))
        ' originalVersion is read once here and never refreshed. So after the version 1 step runs,
        ' the version 2 check below still sees 0 and runs as well, chaining 0 to 1 to 2.
        If originalVersion = 0 Then
            ' バージョンアップ対象データ

            If Not IsNothing(oldData) Then
                ' oldData is first brought to the 2018 version 2 layout, with no older set and a
                ' target of 2, before it feeds the version 1 step.
                oldData = VersionUpdate2018(userContext, oldData, Nothing, 2)
            End If

        Else
            ' バージョンアップ対象外データ

            If Not IsNothing(oldData) Then
                ' Data already past version 0 has no use for oldData, so it is released here and
                ' is Nothing from this point on.
                oldData.Dispose()
                oldData = Nothing
            End If

        End If

        If 1 <= toVersion AndAlso originalVersion = 0 Then

            ' バージョン1へのバージョンアップ

            If Not IsNothing(oldData) OrElse originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho06x05x06'").Length <> 0 Then
                ' This runs only if older rows exist or originalData already has a Chiho06x05x06
                ' row. Otherwise version 0 data skips this step but can still go through the
                ' version 2 step.
                originalData = VersionUpdate2019_1(userContext, originalData, oldData)

                ' oldData is released once the version 1 step has consumed it, and it is not
                ' needed after this point.
                If Not IsNothing(oldData) Then
                    oldData.Dispose()
                    oldData = Nothing
                End If

            End If

        End If

        ' Runs for stored version 0 or 1 when toVersion is at least 2. A toVersion of 1 stops
        ' after the first step.
        If 2 <= toVersion AndAlso originalVersion <= 1 Then

            ' バージョン2へのバージョンアップ

            originalData = VersionUpdate2019_2(userContext, originalData)

        End If

        ' The returned DataSet may be a new instance from either step, so callers should use the
        ' return value rather than their original reference.
        Return originalData
    End Function

#End Region

End Class
