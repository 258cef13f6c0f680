' Migrates the M_HtsTreePageOrder table of a return DataSet from one release version to the next.
' Each migration renumbers MeisaiID and DefaultOrder to open slots for newly added forms, then
' inserts a row for each new form. It also shifts the user's CustomOrder values so the new form
' sits right after a related one. VersionUpdate2014_1, _2 and _3 produce data stamped with version
' 1, 2 and 3. When there is nothing to migrate they stamp ReleaseVersion in place on the same
' DataSet; otherwise they rebuild rows into a schema-only Clone. VersionUpdate2015 reads the
' starting version from the first row, optionally brings an older return up to version 3 first,
' then applies its own steps in ascending order, each on the previous step's result.
Imports Jalnorex.Pap05.Hts.Convert.BusinessLogic
Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Global.Jalnorex.Pap05.Hts.Convert.BusinessLogic
    Partial Public Class HtsOrderConvertLogic

#Region " Private メソッド群 "

        ''' <summary>
        ''' 平成２６事業年度用のバージョンアップ処理
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="originalData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2014_1(ByVal userContext As UserContextData, _
                                           ByVal originalData As DataSet, _
                                           ByVal oldData As DataSet) As DataSet

            ' Visibility and CustomOrder of the HojinB05x01f row, captured while copying; the
            ' inserted HojinB16x10 row is placed directly after it.
            Dim ChargeDisplayKbn As Boolean = False
            Dim ChargeCustomOrder As Integer = 0

            ' Remembered settings of the three groups that are not copied into the new table;
            ' their former CustomOrder slots must be closed up after the insertion.
            Dim BesshiB06x6KbnDisplayKbn As Boolean = False
            Dim BesshiB06x6KbnCustomOrder As Integer = 0

            Dim BesshiB06x13DisplayKbn As Boolean = False
            Dim BesshiB06x13CustomOrder As Integer = 0

            Dim BesshiB11x03KbnDisplayKbn As Boolean = False
            Dim BesshiB11x03KbnCustomOrder As Integer = 0

            ' CustomOrder given to the inserted HojinB16x10 row, used as the threshold for pushing
            ' later displayed rows down.
            Dim fBesshiB16x4CustomOrder As Integer = 0

            Dim newData As DataSet
            Dim newRow As DataRow
            Dim rows() As DataRow
            Dim rowIndex As Integer    ' 行インデックス

            ' With no previous return, originalData itself is stamped and returned, so the caller
            ' gets the same DataSet object rather than a copy.
            If IsNothing(oldData) Then
                ' 旧申告書が存在しない場合
                newData = originalData
                For rowIndex = 0 To newData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    newData.Tables("M_HtsTreePageOrder").Rows(rowIndex).Item("ReleaseVersion") = 1
                Next
            Else
                ' 旧申告書が存在する場合
                newData = originalData.Clone()

                ' The clone holds only the schema, so every row in this branch comes from oldData
                ' and originalData's own rows are not carried over; rows are added in ascending
                ' MeisaiID order.
                rows = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
                For Each row As DataRow In rows
                    ' Three groups are only remembered and never added, so they disappear from the
                    ' new table; every other row is copied with remapped IDs and orders.
                    Select Case NStr(row.Item("GroupName"))
                        Case "HojinB06x06f"
                            ' 別表六(六)付表の場合、表示、表示順をメモってデータテーブルにはコピーしない
                            BesshiB06x6KbnDisplayKbn = NBool(row.Item("DisplayKbn"))
                            ' A hidden group keeps its saved order at 0, which is below any
                            ' inserted CustomOrder (at least 1), so the later increments and gap
                            ' closing skip it.
                            If NBool(row.Item("DisplayKbn")) Then
                                ' 表示していたら表示順をメモる
                                BesshiB06x6KbnCustomOrder = NInt(row.Item("CustomOrder"))
                            End If
                        Case "HojinB06x13"
                            ' 別表六（十三）イ、ロ又はハの場合、表示、表示順をメモってデータテーブルにはコピーしない
                            BesshiB06x13DisplayKbn = NBool(row.Item("DisplayKbn"))
                            If NBool(row.Item("DisplayKbn")) Then
                                ' 表示していたら表示順をメモる
                                BesshiB06x13CustomOrder = NInt(row.Item("CustomOrder"))
                            End If
                        Case "HojinB11x03"
                            ' 別表十一（三）又は別表十一（三）付表二の場合、表示、表示順をメモってデータテーブルにはコピーしない
                            BesshiB11x03KbnDisplayKbn = NBool(row.Item("DisplayKbn"))
                            If NBool(row.Item("DisplayKbn")) Then
                                ' 表示していたら表示順をメモる
                                BesshiB11x03KbnCustomOrder = NInt(row.Item("CustomOrder"))
                            End If
                        Case Else
                            ' 引き継ぎを行う
                            ' 旧申告書で出力されない帳票でも引き継ぎれないとまずい。
                            newRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                            ' ItemArray copies every column, including JimushoID and CustomOrder,
                            ' before ReleaseVersion, MeisaiID and DefaultOrder are overwritten.
                            newRow.ItemArray = row.ItemArray
                            newRow.Item("ReleaseVersion") = 1

                            ' 帳票の追加・削除によるコピー時の帳票ID移行
                            Select Case NInt(newRow.Item("MeisaiID"))
                                ' IDs after removed forms move down; e.g. 12 becomes 11, 20
                                ' becomes 18 and 35 becomes 32. Values outside these lists, such
                                ' as 10 or 15, are kept as they are.
                                Case 11, 12, 13, 14
                                    newRow.Item("MeisaiID") = NInt(newRow.Item("MeisaiID")) - 1
                                Case 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, _
                                     42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62
                                    newRow.Item("MeisaiID") = NInt(newRow.Item("MeisaiID")) - 2
                                Case 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41
                                    newRow.Item("MeisaiID") = NInt(newRow.Item("MeisaiID")) - 3
                                Case Else
                                    ' ただのコピー。
                            End Select

                            ' 帳票の追加・削除によるコピー時の標準表示順移行
                            Select Case NInt(newRow.Item("DefaultOrder"))
                                ' DefaultOrder 4 to 11 moves up one to free slot 4 for the
                                ' inserted row (4 becomes 5, 11 becomes 12); 30 to 32 drop one and
                                ' 34 to 62 drop two, while 12 to 29 and 33 stay.
                                Case 4 To 11
                                    newRow.Item("DefaultOrder") = NInt(newRow.Item("DefaultOrder")) + 1
                                Case 30 To 32
                                    newRow.Item("DefaultOrder") = NInt(newRow.Item("DefaultOrder")) - 1
                                Case 34 To 62
                                    newRow.Item("DefaultOrder") = NInt(newRow.Item("DefaultOrder")) - 2
                                Case Else
                                    ' ただのコピー。
                            End Select


                            ' HojinB05x01f supplies the anchor for the new row, and three groups
                            ' are renamed to their new form numbers together with their display
                            ' names and tooltips.
                            Select Case NStr(newRow.Item("GroupName"))
                                Case "HojinB05x01f"
                                    ' The anchor values are taken as copied from the old data,
                                    ' before any CustomOrder shifting below.
                                    ChargeDisplayKbn = NBool(newRow.Item("DisplayKbn"))
                                    ChargeCustomOrder = NInt(newRow.Item("CustomOrder"))
                                Case "HojinB06x23"
                                    newRow.Item("GroupName") = "HojinB06x24"
                                    newRow.Item("DisplayGroupName") = "別表六(二十四)"
                                    newRow.Item("ToolTip") = "別六(二十四)" + " " + "法人税の額から控除される特別控除額に関する明細書"
                                Case "HojinB06x23f"
                                    newRow.Item("GroupName") = "HojinB06x24f"
                                    newRow.Item("DisplayGroupName") = "別表六(二十四)付表"
                                    newRow.Item("ToolTip") = "別六(二十四)付表" + " " + "前期繰越分に係る法人税額超過構成額に関する明細書"
                                Case "HojinB12x12"
                                    newRow.Item("GroupName") = "HojinB12x14"
                                    newRow.Item("DisplayGroupName") = "別表十二(十四)"
                                    newRow.Item("ToolTip") = "別十二(十四)" + " " + "特別修繕準備金の損金算入に関する明細書"
                            End Select
                            ' Only rows from the Case Else branch reach the new table.
                            newData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
                    End Select
                Next

                '別16(10)を追加
                newRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                ' The new row takes MeisaiID 39, which no remapped old ID produces (41 becomes 38,
                ' 42 becomes 40), and DefaultOrder 4, freed by the shift above.
                newRow.Item("JimushoID") = userContext.JimushoID
                newRow.Item("MeisaiID") = 39
                newRow.Item("ReleaseVersion") = 1
                newRow.Item("DefaultOrder") = 4
                newRow.Item("DisplayKbn") = True
                ' A hidden anchor puts the new row first; otherwise it goes right after the
                ' anchor, e.g. anchor at 5 gives 6.
                If ChargeDisplayKbn = False Then
                    newRow.Item("CustomOrder") = 1
                Else
                    newRow.Item("CustomOrder") = ChargeCustomOrder + 1
                End If
                fBesshiB16x4CustomOrder = NInt(newRow.Item("CustomOrder"))
                newRow.Item("GroupName") = "HojinB16x10"
                newRow.Item("DisplayGroupName") = "別表十六(十)"
                newRow.Item("ToolTip") = "別十六(十)" + " " + "資産に係る控除対象外消費税額等の損金算入に関する明細書"
                newData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                ' 新しく追加した行以降を探す
                rows = newData.Tables("M_HtsTreePageOrder").Select( _
                    String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = '{1}')", fBesshiB16x4CustomOrder, "HojinB16x10"))
                ' 表示していたら表示順を追加した行の後ろにする。
                For Each row As DataRow In rows
                    ' Displayed rows at or after the new slot, except the new row, move down one;
                    ' with the new row at 6, rows at 6 and 7 become 7 and 8. Hidden rows keep
                    ' their values.
                    row.Item("CustomOrder") = NInt(row.Item("CustomOrder")) + 1
                Next

                ' 追加した行の順番より前にある行が、順番入れ替え対象よりも前にあるなら入れ替える。
                If fBesshiB16x4CustomOrder <= BesshiB06x6KbnCustomOrder Then
                    BesshiB06x6KbnCustomOrder += 1
                End If
                If fBesshiB16x4CustomOrder <= BesshiB06x13CustomOrder Then
                    BesshiB06x13CustomOrder += 1
                End If
                If fBesshiB16x4CustomOrder <= BesshiB11x03KbnCustomOrder Then
                    BesshiB11x03KbnCustomOrder += 1
                End If

                ' No row in the table holds the dropped group's slot, so decrementing every
                ' displayed row at or above it closes the gap; e.g. dropped at 8, rows 9 and 10
                ' become 8 and 9.
                If BesshiB06x6KbnDisplayKbn Then
                    ' 別表六(六)付表を表示していたなら順番入れ替え対象＝一つ下シフト。

                    ' 入れ替え対象の行以降を探す
                    rows = newData.Tables("M_HtsTreePageOrder").Select( _
                        String.Format("DisplayKbn = 1 AND CustomOrder >= {0}", BesshiB06x6KbnCustomOrder))
                    ' 表示していたら順番入れ替え対象＝一つ下にシフト。
                    For Each row As DataRow In rows
                        row.Item("CustomOrder") = NInt(row.Item("CustomOrder")) - 1
                    Next
                End If

                ' 別表六(六)付表より前にあるなら入れ替える。
                If BesshiB06x6KbnDisplayKbn AndAlso BesshiB06x6KbnCustomOrder <= BesshiB06x13CustomOrder Then
                    BesshiB06x13CustomOrder -= 1
                End If
                If BesshiB06x6KbnDisplayKbn AndAlso BesshiB06x6KbnCustomOrder <= BesshiB11x03KbnCustomOrder Then
                    BesshiB11x03KbnCustomOrder -= 1
                End If

                ' Same gap closing for the second dropped group, using its already adjusted slot.
                If BesshiB06x13DisplayKbn Then
                    ' 別表六(十三)イ、ロ又はハを表示していたなら順番入れ替え対象＝一つ下シフト。

                    ' 入れ替え対象の行以降を探す
                    rows = newData.Tables("M_HtsTreePageOrder").Select( _
                        String.Format("DisplayKbn = 1 AND CustomOrder >= {0}", BesshiB06x13CustomOrder))
                    ' 表示していたら順番入れ替え対象＝一つ下にシフト。
                    For Each row As DataRow In rows
                        row.Item("CustomOrder") = NInt(row.Item("CustomOrder")) - 1
                    Next
                End If

                ' 別表六（十三）イ、ロ又はハより前にあるなら入れ替える。
                If BesshiB06x13DisplayKbn AndAlso BesshiB06x13CustomOrder <= BesshiB11x03KbnCustomOrder Then
                    BesshiB11x03KbnCustomOrder -= 1
                End If

                ' Last gap closing; nothing else depends on this slot afterwards.
                If BesshiB11x03KbnDisplayKbn Then
                    ' 別表十一（三）又は別表十一（三）付表二を表示していたなら順番入れ替え対象＝一つ下シフト。

                    ' 入れ替え対象の行以降を探す
                    rows = newData.Tables("M_HtsTreePageOrder").Select( _
                        String.Format("DisplayKbn = 1 AND CustomOrder >= {0}", BesshiB11x03KbnCustomOrder))
                    ' 表示していたら順番入れ替え対象＝一つ下にシフト。
                    For Each row As DataRow In rows
                        row.Item("CustomOrder") = NInt(row.Item("CustomOrder")) - 1
                    Next
                End If
            End If

            ' Returns either the stamped originalData or the rebuilt clone.
            Return newData

        End Function

        ''' <summary>
        ''' 平成26事業年度からの改正用
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="originalData">コピー元データセット</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2014_2(ByVal userContext As UserContextData, _
                                           ByVal originalData As DataSet) As DataSet

            ' Visibility and CustomOrder of HojinB06x19, the anchor after which the new
            ' HojinB06x21 row is placed.
            dim fBetsuB06x19DisplayKbn As Boolean = false
            dim fBetsuB06x19CustomOrder As Integer = 0

            Dim fBesshiB06x21CustomOrder As Integer = 0

            Dim newData As DataSet
            Dim newRow As DataRow
            Dim rows() As DataRow
            Dim rowIndex As Integer    ' 行インデックス

            ' The table must contain at least one row; the first row's ReleaseVersion decides the
            ' path for the whole table.
            If NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion")) = 0 Then
                ' バージョン情報がない場合は「2」を設定する
                newData = originalData
                For rowIndex = 0 To newData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    newData.Tables("M_HtsTreePageOrder").Rows(rowIndex).Item("ReleaseVersion") = 2
                Next
            Else
                ' バージョン情報がある場合は行を移行する
                newData = originalData.Clone()

                ' Rows are copied from originalData itself, in descending MeisaiID order, into the
                ' empty clone.
                rows = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")
                For Each row As DataRow In rows
                    newRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                    newRow.ItemArray = row.ItemArray
                    newRow.Item("ReleaseVersion") = 2
                    ' MeisaiID 18 and above moves up one to free 18 for the new row (17 stays, 18
                    ' becomes 19); DefaultOrder 37 and above likewise frees 37.
                    If 18 <= NInt(newRow.Item("MeisaiID")) Then
                        newRow.Item("MeisaiID") = NInt(newRow.Item("MeisaiID")) + 1
                    End If
                    If 37 <= NInt(newRow.Item("DefaultOrder")) Then
                        newRow.Item("DefaultOrder") = NInt(newRow.Item("DefaultOrder")) + 1
                    End If

                    Select Case NStr(newRow.Item("GroupName"))
                        Case "HojinB06x19"
                            ' Captured from the copied row; CustomOrder is not changed during the
                            ' copy, so this is the user's original order.
                            fBetsuB06x19DisplayKbn = NBool(newRow.Item("DisplayKbn"))
                            fBetsuB06x19CustomOrder = NInt(newRow.Item("CustomOrder"))
                    End Select

                    newData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
                Next

                '別6(21)を追加
                newRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                ' The new row uses MeisaiID 18 and DefaultOrder 37, the values freed by the shifts
                ' above.
                newRow.Item("JimushoID") = userContext.JimushoID
                newRow.Item("MeisaiID") = 18
                newRow.Item("ReleaseVersion") = 2
                newRow.Item("DefaultOrder") = 37
                newRow.Item("DisplayKbn") = True
                ' A hidden anchor puts the new row first; otherwise it sits one after the anchor.
                If fBetsuB06x19DisplayKbn = False Then
                    newRow.Item("CustomOrder") = 1
                Else
                    newRow.Item("CustomOrder") = fBetsuB06x19CustomOrder + 1
                End If
                fBesshiB06x21CustomOrder = NInt(newRow.Item("CustomOrder"))
                newRow.Item("GroupName") = "HojinB06x21"
                newRow.Item("DisplayGroupName") = "別表六(二十一)"
                newRow.Item("ToolTip") = "別六(二十一)" + " " + "生産性向上設備等を取得した場合の法人税額の特別控除に関する明細書"
                newData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                ' 新しく追加した行以降を探す
                rows = newData.Tables("M_HtsTreePageOrder").Select( _
                    String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('{1}'))", fBesshiB06x21CustomOrder, "HojinB06x21"))
                ' 表示していたら順番入れ替え対象＝一つ下にシフト。
                For Each row As DataRow In rows
                    ' Displayed rows at or after the new row's slot, other than the new row, move
                    ' down one so no two displayed rows share an order.
                    row.Item("CustomOrder") = NInt(row.Item("CustomOrder")) + 1
                Next
            End If

            Return newData

        End Function

        ''' <summary>
        ''' 平成27事業年度からの改正用
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="originalData">コピー元データセット</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2014_3(ByVal userContext As UserContextData, _
                                           ByVal originalData As DataSet) As DataSet

            ' CustomOrder given to the inserted HojinB01Jiyo row, used as the shifting threshold.
            dim fBetsuB01JiyoCustomOrder As Integer = 0

            dim fBetsuB01CustomOrder As Integer = 0
            ' Visibility and order of HojinB01, the anchor after which the new row is placed.
            dim fBetsuB01DisplayKbn As Boolean = false

            Dim newData As DataSet
            Dim newRow As DataRow
            Dim rows() As DataRow
            Dim rowIndex As Integer    ' 行インデックス

            ' As in the previous step, the first row's ReleaseVersion decides the path, so the
            ' table needs at least one row.
            If NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion")) = 0 Then
                ' バージョン情報がない場合は「3」を設定する
                newData = originalData
                For rowIndex = 0 To newData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    newData.Tables("M_HtsTreePageOrder").Rows(rowIndex).Item("ReleaseVersion") = 3
                Next
            Else
                ' バージョン情報がある場合は行を移行する
                newData = originalData.Clone()

                ' Rows come from originalData in descending MeisaiID order into the empty clone.
                rows = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")
                For Each row As DataRow In rows
                    newRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                    newRow.ItemArray = row.ItemArray
                    newRow.Item("ReleaseVersion") = 3
                    ' MeisaiID 2 and above moves up one, freeing 2 for the new row (1 stays, 2
                    ' becomes 3); DefaultOrder 43 and above moves up one, freeing 43.
                    If 2 <= NInt(newRow.Item("MeisaiID")) Then
                        newRow.Item("MeisaiID") = NInt(newRow.Item("MeisaiID")) + 1
                    End If
                    If 43 <= NInt(newRow.Item("DefaultOrder")) Then
                        newRow.Item("DefaultOrder") = NInt(newRow.Item("DefaultOrder")) + 1
                    End If

                    Select Case NStr(newRow.Item("GroupName"))
                        Case "HojinB01"
                            fBetsuB01DisplayKbn = NBool(newRow.Item("DisplayKbn"))
                            fBetsuB01CustomOrder = NInt(newRow.Item("CustomOrder"))
                    End Select

                    newData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
                Next

                '別1(1)次葉、別1(2)次葉を追加
                newRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                ' The new row uses the freed MeisaiID 2 and DefaultOrder 43 and covers two forms
                ' in one entry.
                newRow.Item("JimushoID") = userContext.JimushoID
                newRow.Item("MeisaiID") = 2
                newRow.Item("ReleaseVersion") = 3
                newRow.Item("DefaultOrder") = 43
                newRow.Item("DisplayKbn") = True
                ' A hidden HojinB01 puts the new row first; otherwise it follows HojinB01, e.g. 1
                ' gives 2.
                If fBetsuB01DisplayKbn = False Then
                    newRow.Item("CustomOrder") = 1
                Else
                    newRow.Item("CustomOrder") = fBetsuB01CustomOrder + 1
                End If
                fBetsuB01JiyoCustomOrder = NInt(newRow.Item("CustomOrder"))
                newRow.Item("GroupName") = "HojinB01Jiyo"
                newRow.Item("DisplayGroupName") = "別表一(一)次葉、別表一(二)次葉"
                ' The tooltip uses vbCrLf so each of the two forms gets its own line.
                newRow.Item("ToolTip") = "別一(一)次葉 確定申告書（普通法人（特定の医療法人を除く。）、一般社団法人等及び人格のない社団等の分）" + vbCrLf + _
                                        "別一(二)次葉 確定申告書（公益法人等（一般社団法人等を除く。）及び協同組合等の分）"
                newData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                ' 新しく追加した行以降を探す
                rows = newData.Tables("M_HtsTreePageOrder").Select( _
                    String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('{1}'))", fBetsuB01JiyoCustomOrder, "HojinB01Jiyo"))
                ' 表示していたら順番入れ替え対象＝一つ下にシフト。
                For Each row As DataRow In rows
                    ' Displayed rows at or after the new slot, except the new row, move down one.
                    row.Item("CustomOrder") = NInt(row.Item("CustomOrder")) + 1
                Next
            End If

            Return newData

        End Function

        ''' <summary>
        ''' 平成27事業年度からの改正用
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="originalData">コピー元データセット</param>
        ''' <param name="oldData">旧申告書データセット</param>
        ''' <param name="toVersion">バージョン番号</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2015(ByVal userContext As UserContextData, _
                                           ByVal originalData As DataSet, _
                                           ByVal oldData As DataSet, _
                                           ByVal toVersion As Integer) As DataSet
            ' The starting version is read once from originalData's first row; every gate below
            ' compares against this value, not against the updated data.
            Dim originalVersion As Integer = NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion"))

            ' With a starting version of 0, the old return is brought to version 3 through
            ' VersionUpdate2014, with Nothing as its own old return, before VersionUpdate2015_1
            ' receives it. With any other starting version the old return is disposed unused.
            If originalVersion = 0 Then
                ' 旧申告書がある場合は前年度までの更新処理を行う
                If Not IsNothing(oldData) Then
                    oldData = VersionUpdate2014(userContext, oldData, Nothing, 3)
                End If
            Else
                ' 旧申告書情報を破棄する
                If Not IsNothing(oldData) Then
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If

            ' Step 1 runs only when toVersion asks for it and the data started at version 0.
            If 1 <= toVersion AndAlso originalVersion = 0 Then
                ' The step also needs either an old return or a table without a HojinB06x01f row.
                ' An unversioned table that already has that row and has no old return skips step
                ' 1 but still reaches step 2.
                If Not IsNothing(oldData) OrElse originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x01f'").Length = 0 Then
                    originalData = VersionUpdate2015_1(userContext, originalData, oldData)

                    ' 旧申告書情報を破棄する
                    If Not IsNothing(oldData) Then
                        ' The old return is disposed once step 1 has consumed it, so it is not
                        ' held beyond this point.
                        oldData.Dispose()
                        oldData = Nothing
                    End If
                End If
            End If

            ' Step 2 runs for starting versions 0 or 1, on the output of step 1 when that ran.
            ' E.g. toVersion 2 from version 1 runs only step 2, and from version 2 neither step
            ' runs.
            If 2 <= toVersion AndAlso originalVersion <= 1 Then
                originalData = VersionUpdate2015_2(userContext, originalData)
            End If

            ' Returns the migrated data, or the unchanged originalData when no step applied.
            Return originalData
        End Function

#End Region

    End Class
End Namespace
