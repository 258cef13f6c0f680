' Upgrades the M_HtsTreePageOrder page-order table from one release layout to the next, one step
' at a time. The yearly entry points read the stored ReleaseVersion from the first row, bring any
' older dataset up to the previous year's last step, and then run step _1 and step _2 as the
' target version allows. Each step either stamps the new version in place on a version-0 table, or
' rebuilds the table into a schema clone. The rebuild copies every row except skipped groups,
' shifts MeisaiID and DefaultOrder to free slots, renames groups and tooltips, and inserts the new
' page rows. It then pushes displayed rows' CustomOrder down so the new page sits next to a
' related page.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports System.Text

Partial Public Class HtsOrderConvertLogic

#Region "×030200_添付資料管理順序マスタ更新"
    ''' <summary>
    ''' Step 2 of the 2016 layout, which adds the HojinB06x02 page. Rows(0) is read first, so the
    ''' table must hold at least one row, or the indexer throws.
    ''' </summary>
    Private Function VersionUpdate2016_2(userContext As UserContextData, originalData As DataSet) As DataSet
        Dim changeToiroha As Boolean = False

        Dim result As DataSet
        Dim dst As DataRow
        Dim dr() As DataRow
        Dim i As Integer

        Dim before As DataRow
        Dim after As DataRow

        ' A version-0 table is only stamped with version 2 in place, with no renumbering or new
        ' row.
        If NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 Then
            result = originalData

            '全てのROWのバージョンを更新する
            For i = 0 To result.Tables("M_HtsTreePageOrder").Rows.Count - 1
                result.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 2
            Next
        Else
            ' Clone copies the schema but no rows, so every row below is rebuilt from
            ' originalData.
            result = originalData.Clone

            ' An empty filter returns all rows, here sorted by MeisaiID descending, and they are
            ' added to result in that order.
            dr = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")
            For Each before In dr
                dst = result.Tables("M_HtsTreePageOrder").NewRow
                dst.ItemArray = before.ItemArray
                dst("ReleaseVersion") = 2

                ' Frees MeisaiID 11 for the new row. For example, 10 stays 10, 11 becomes 12 and
                ' 12 becomes 13.
                If 11 <= NInt(dst("MeisaiID")) Then
                    dst("MeisaiID") = NInt(dst("MeisaiID")) + 1
                End If

                ' Frees DefaultOrder 28 in the same way for the inserted page.
                If 28 <= NInt(dst("DefaultOrder")) Then
                    dst("DefaultOrder") = NInt(dst("DefaultOrder")) + 1
                End If

                Select Case NStr(dst("GroupName"))
                    Case "Chiho06x05x07"
                        dst("ToolTip") = "六号五の七 平成27年改正法附則第8条又は平成28年改正法附則第5条の控除額に関する計算書"

                    Case "HojinB06x05x02"
                        ' Remembers whether HojinB06x05x02 is displayed. If that group is absent,
                        ' the flag stays False.
                        changeToiroha = NBool(dst("DisplayKbn"))
                End Select

                result.Tables("M_HtsTreePageOrder").Rows.Add(dst)
            Next

            '--------------------

            '別表六(二)
            '***項目を追加***

            dst = result.Tables("M_HtsTreePageOrder").NewRow

            dst("JimushoID") = userContext.JimushoID
            dst("MeisaiID") = 11
            dst("ReleaseVersion") = 2
            dst("DefaultOrder") = 28
            dst("DisplayKbn") = True

            ' Hidden or absent HojinB06x05x02 puts the new page first. Otherwise the page goes
            ' right after it, and dr(0) exists because the flag is only True when that row was
            ' copied.
            If changeToiroha = False Then
                dst("CustomOrder") = 1
            Else
                dr = result.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x05x02'")
                dst("CustomOrder") = NInt(dr(0)("CustomOrder")) + 1
            End If

            dst("GroupName") = "HojinB06x02"
            dst("DisplayGroupName") = "別表六(二)"
            dst("ToolTip") = "別六(二) 内国法人の外国税額の控除に関する明細書"
            result.Tables("M_HtsTreePageOrder").Rows.Add(dst)

            ' Makes room for the new page among displayed rows. With HojinB06x05x02 at 5, the new
            ' row gets 6 and the old 6 and 7 become 7 and 8. The new row is excluded so it keeps
            ' its slot.
            dr = result.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND " +
                                                                                    "(NOT GroupName IN ('HojinB06x02'))", NInt(dst("CustomOrder"))))
            For Each after In dr
                after("CustomOrder") = NInt(after("CustomOrder")) + 1
            Next

            '--------------------
        End If

        Return result
    End Function
#End Region


#Region "×030201_添付資料管理順序マスタ更新_2017"
    ''' <summary>
    ''' Runs the 2017 steps up to toVersion (1 or 2) and returns the upgraded dataset, which may be
    ''' a new DataSet rather than originalData.
    ''' </summary>
    Private Function VersionUpdate2017(userContext As UserContextData, originalData As DataSet, oldData As DataSet, toVersion As Integer) As DataSet
        ' Captured once before any step. The checks below use this value, not the versions the
        ' steps write.
        Dim currentVersion As Integer = NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))
        If currentVersion = 0 Then
            If IsNothing(oldData) = False Then
                ' A version-0 table can be rebuilt from older data, which must first be brought to
                ' the 2016 version-2 layout.
                oldData = VersionUpdate2016(userContext, oldData, Nothing, 2)
            End If
        Else
            If IsNothing(oldData) = False Then
                ' An already versioned table never uses oldData, so it is released here.
                oldData.Dispose()
                oldData = Nothing
            End If
        End If

        If 1 <= toVersion Then
            If currentVersion = 0 Then
                ' Chiho06x11 is the page step 2 adds. A version-0 table that already holds it,
                ' with no oldData, skips step 1, and step 2 then sees version 0 and only stamps 2.
                ' Without it, step 1 stamps 1 and step 2 then rebuilds and inserts the page.
                If IsNothing(oldData) = False OrElse originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho06x11'").Length = 0 Then
                    originalData = VersionUpdate2017_1(userContext, originalData, oldData)

                    ' oldData has been copied into the result, so it is disposed once step 1 has
                    ' used it.
                    If IsNothing(oldData) = False Then
                        oldData.Dispose()
                        oldData = Nothing
                    End If
                End If
            End If
        End If

        If 2 <= toVersion Then
            ' Covers both 0 and 1. Step 2 rereads the stored version itself to choose between
            ' stamping and rebuilding.
            If currentVersion <= 1 Then
                originalData = VersionUpdate2017_2(userContext, originalData)
            End If
        End If

        Return originalData
    End Function

    ''' <summary>
    ''' Step 1 of the 2017 layout. It rebuilds from oldData when given, otherwise it only stamps
    ''' version 1.
    ''' </summary>
    Private Function VersionUpdate2017_1(userContext As UserContextData, originalData As DataSet, oldData As DataSet) As DataSet
        Dim changeToiroha_6_6 As Boolean = False

        Dim result As DataSet
        Dim dst As DataRow
        Dim dr() As DataRow
        Dim i As Integer

        Dim before As DataRow
        Dim after As DataRow

        If IsNothing(oldData) = True Then
            result = originalData
            '全てのROWのバージョンを更新する
            For i = 0 To result.Tables("M_HtsTreePageOrder").Rows.Count - 1
                result.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 1
            Next
        Else
            ' originalData supplies only the schema here, and the rows all come from oldData.
            result = originalData.Clone
            dr = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
            For Each before In dr
                ' These two groups are dropped. The CustomOrder gaps they leave are closed by the
                ' renumbering below.
                Select Case NStr(before("GroupName"))
                    Case "HojinB06x01f"
                        Continue For

                    Case "HojinB06x05x02"
                        Continue For

                End Select

                dst = result.Tables("M_HtsTreePageOrder").NewRow
                dst.ItemArray = before.ItemArray
                dst("ReleaseVersion") = 1

                ' Compacts MeisaiID after the dropped rows. For example, 11 becomes 10, 15 becomes
                ' 14 and 17 becomes 15, and the new rows below take 16 and 17.
                Select Case NInt(dst("MeisaiID"))
                    Case 11, 12, 13, 14, 15
                        dst("MeisaiID") = NInt(dst("MeisaiID")) - 1

                    Case 17
                        dst("MeisaiID") = NInt(dst("MeisaiID")) - 2
                End Select

                ' 18–26 move down one and 28–36 move down two, so 36 becomes 34 and 37 becomes 36.
                ' The new rows take DefaultOrder 35 and 37.
                Select Case NInt(dst("DefaultOrder"))
                    Case 18, 19, 20, 21, 22, 23, 24, 25, 26, 37
                        dst("DefaultOrder") = NInt(dst("DefaultOrder")) - 1

                    Case 28, 29, 30, 31, 32, 33, 34, 35, 36
                        dst("DefaultOrder") = NInt(dst("DefaultOrder")) - 2
                End Select

                ' Each row passes this Select Case once, so renames never cascade. The old
                ' HojinB06x16 becomes x19 while the old x19 becomes x23, and the names HojinB06x07
                ' and x08 are left free for the new rows.
                Select Case NStr(dst("GroupName"))
                    Case "HojinB06x06"
                        dst("ToolTip") = "別六(六) 試験研究費の総額に係る法人税額の特別控除に関する明細書"
                        ' Records whether HojinB06x06 is displayed, which decides where both new
                        ' pages go.
                        changeToiroha_6_6 = NBool(before("DisplayKbn"))

                    Case "HojinB06x07"
                        dst("GroupName") = "HojinB06x09"
                        dst("DisplayGroupName") = "別表六(九)"
                        dst("ToolTip") = "別六(九) 試験研究費の増加額等に係る法人税額の特別控除に関する明細書"

                    Case "HojinB06x08"
                        dst("GroupName") = "HojinB06x10"
                        dst("DisplayGroupName") = "別表六(十)"
                        dst("ToolTip") = "別六(十) 試験研究の特別控除における平均売上金額、比較試験研究費等の額の計算に関する明細書"

                    Case "HojinB06x10"
                        dst("GroupName") = "HojinB06x12"
                        dst("DisplayGroupName") = "別表六(十二)"
                        dst("ToolTip") = "別六(十二) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"

                    Case "HojinB06x16"
                        dst("GroupName") = "HojinB06x19"
                        dst("DisplayGroupName") = "別表六(十九)"
                        dst("ToolTip") = "別六(十九) 特定の地域において雇用者の数が増加した場合の法人税額の特別控除に関する明細書"

                    Case "HojinB06x16f"
                        dst("GroupName") = "HojinB06x19f"
                        dst("DisplayGroupName") = "別表六(十九)付表"
                        dst("ToolTip") = "別六(十九)付表 基準雇用者数等、給与等支給額及び比較給与等支給額の計算に関する明細書"

                    Case "HojinB06x18"
                        dst("GroupName") = "HojinB06x21"
                        dst("DisplayGroupName") = "別表六(二十一)"
                        dst("ToolTip") = "別六(二十一) 特定中小企業者等が経営改善設備を取得した場合の法人税額の特別控除に関する明細書"

                    Case "HojinB06x19"
                        dst("GroupName") = "HojinB06x23"
                        dst("DisplayGroupName") = "別表六(二十三)"
                        dst("ToolTip") = "別六(二十三) 雇用者給与等支給額が増加した場合の法人税額の特別控除に関する明細書"

                    Case "HojinB06x20"
                        dst("GroupName") = "HojinB06x24"
                        dst("DisplayGroupName") = "別表六(二十四)"
                        dst("ToolTip") = "別六(二十四) 生産性向上設備等を取得した場合の法人税額の特別控除に関する明細書"

                    Case "HojinB06x23"
                        dst("GroupName") = "HojinB06x27"
                        dst("DisplayGroupName") = "別表六(二十七)"
                        dst("ToolTip") = "別六(二十七) 法人税の額から控除される特別控除額に関する明細書"

                    Case "HojinB06x23f"
                        dst("GroupName") = "HojinB06x27f"
                        dst("DisplayGroupName") = "別表六(二十七)付表"
                        dst("ToolTip") = "別六(二十七)付表 前期繰越分に係る調整前法人税額超過構成額に関する明細書"

                    Case "HojinB07x01"
                        dst("ToolTip") = "別七(一) 欠損金又は災害損失金の損金算入等に関する明細書"

                End Select

                result.Tables("M_HtsTreePageOrder").Rows.Add(dst)
            Next

            ' Numbers displayed rows 1..n in their current order; for example, 1,2,4,5 becomes
            ' 1,2,3,4. Hidden rows keep their values, and the rows added below are not yet
            ' present.
            dr = result.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "CustomOrder ASC")
            For i = 0 To dr.Length - 1
                dr(i)("CustomOrder") = i + 1
            Next

            '--------------------

            '別表六(七)
            '***項目を追加***

            dst = result.Tables("M_HtsTreePageOrder").NewRow

            dst("JimushoID") = userContext.JimushoID
            dst("MeisaiID") = 16
            dst("ReleaseVersion") = 1
            dst("DefaultOrder") = 35
            dst("DisplayKbn") = True

            ' The new HojinB06x07 takes HojinB06x06's own CustomOrder. The shift below then moves
            ' HojinB06x06 down one, so the new page sits just before it.
            If changeToiroha_6_6 = False Then
                dst("CustomOrder") = 1
            Else
                dr = result.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x06'")
                dst("CustomOrder") = NInt(dr(0)("CustomOrder"))
            End If

            dst("GroupName") = "HojinB06x07"
            dst("DisplayGroupName") = "別表六(七)"
            dst("ToolTip") = "別六(七) 中小企業者等の試験研究費の額に係る法人税額の特別控除に関する明細書"
            result.Tables("M_HtsTreePageOrder").Rows.Add(dst)

            dr = result.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND " _
                                                              + "(NOT GroupName IN ('HojinB06x07'))", dst("CustomOrder")))
            For Each after In dr
                after("CustomOrder") = NInt(after("CustomOrder")) + 1
            Next

            '--------------------

            '別表六(八)
            '***項目を追加***

            dst = result.Tables("M_HtsTreePageOrder").NewRow

            dst("JimushoID") = userContext.JimushoID
            dst("MeisaiID") = 17
            dst("ReleaseVersion") = 1
            dst("DefaultOrder") = 37
            dst("DisplayKbn") = True

            ' After the previous shift, HojinB06x06's value +1 lands right after it. For example,
            ' with x06 at 4, x07 gets 4, x06 moves to 5 and x08 gets 6. If x06 is hidden or
            ' absent, x07 and x08 take 1 and 2.
            If changeToiroha_6_6 = False Then
                dst("CustomOrder") = 2
            Else
                dr = result.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x06'")
                dst("CustomOrder") = NInt(dr(0)("CustomOrder")) + 1
            End If

            dst("GroupName") = "HojinB06x08"
            dst("DisplayGroupName") = "別表六(八)"
            dst("ToolTip") = "別六(八) 特別試験研究費の額に係る法人税額の特別控除に関する明細書"
            result.Tables("M_HtsTreePageOrder").Rows.Add(dst)

            ' The format argument is the raw column value; the shift moves every displayed row at
            ' or after the new slot except the new row.
            dr = result.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND " _
                                                              + "(NOT GroupName IN ('HojinB06x08'))", dst("CustomOrder")))
            For Each after In dr
                after("CustomOrder") = NInt(after("CustomOrder")) + 1
            Next

            '--------------------
        End If

        Return result
    End Function

    ''' <summary>
    ''' Step 2 of the 2017 layout, which drops two Chiho09 pages and adds the Chiho06x11 page.
    ''' </summary>
    Private Function VersionUpdate2017_2(userContext As UserContextData, originalData As DataSet) As DataSet
        Dim changeToiroha As Boolean = False

        Dim result As DataSet
        Dim dst As DataRow
        Dim dr() As DataRow
        Dim i As Integer

        Dim before As DataRow
        Dim after As DataRow

        ' A version-0 table is only stamped with 2 in place, as in the 2016 step.
        If NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 Then
            result = originalData
            '全てのROWのバージョンを更新する
            For i = 0 To result.Tables("M_HtsTreePageOrder").Rows.Count - 1
                result.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 2
            Next
        Else
            result = originalData.Clone
            ' Unlike step 1, this rebuild copies rows from originalData itself.
            dr = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")
            For Each before In dr
                Select Case NStr(before("GroupName"))
                    Case "Chiho09x02" ' 地方法人特別税に関する申告書（第九号様式） 付表二
                        Continue For

                    Case "Chiho09x03" ' 地方法人特別税に関する申告書（第九号様式） 付表三
                        Continue For

                End Select

                dst = result.Tables("M_HtsTreePageOrder").NewRow
                dst.ItemArray = before.ItemArray
                dst("ReleaseVersion") = 2

                ' Moves 66–68 up to 67–69 and 71 down to 70, which frees MeisaiID 66 for the
                ' inserted row.
                Select Case NInt(dst("MeisaiID"))
                    Case 66, 67, 68
                        dst("MeisaiID") = NInt(dst("MeisaiID")) + 1
                    Case 71
                        dst("MeisaiID") = NInt(dst("MeisaiID")) - 1
                End Select

                ' 54 becomes 52 and every value from 55 up drops one (55 becomes 54, 60 becomes
                ' 59), which leaves DefaultOrder 53 for the new page.
                Select Case NInt(dst("DefaultOrder"))
                    Case 54
                        dst("DefaultOrder") = NInt(dst("DefaultOrder")) - 2
                    Case Is >= 55
                        dst("DefaultOrder") = NInt(dst("DefaultOrder")) - 1
                End Select

                Select Case NStr(dst("GroupName"))
                    Case "HojinB06x23" ' 別表六（二十三）
                        dst("ToolTip") = "別六(二十三) 雇用者給与等支給額が増加した場合の法人税額の特別控除に関する明細書"
                    Case "Chiho06x05x07" ' 六号五の七
                        dst("ToolTip") = "六号五の七 平成28年改正法附則第5条の控除額に関する計算書"
                    Case "Chiho06x09"
                        ' Taken from the source row. If Chiho06x09 is absent, the flag stays False
                        ' and the new page goes first.
                        changeToiroha = NBool(before("DisplayKbn"))
                End Select

                result.Tables("M_HtsTreePageOrder").Rows.Add(dst)
            Next

            '--------------------

            dr = result.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "CustomOrder ASC")
            ' Closes the CustomOrder gaps left by the two skipped groups before the new row is
            ' placed.
            For i = 0 To dr.Length - 1
                dr(i)("CustomOrder") = i + 1
            Next

            dst = result.Tables("M_HtsTreePageOrder").NewRow

            dst("JimushoID") = userContext.JimushoID
            dst("MeisaiID") = 66 'ここはMeisaiIDにユニークな数値を設定する必要がある。
            dst("ReleaseVersion") = 2
            dst("DefaultOrder") = 53
            dst("DisplayKbn") = True

            ' A displayed Chiho06x09 at, say, 7 puts Chiho06x11 at 8, and the shift below moves
            ' the old 8 onward down one.
            If changeToiroha = False Then
                dst("CustomOrder") = 1
            Else
                dr = result.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho06x09'")
                dst("CustomOrder") = NInt(dr(0)("CustomOrder")) + 1
            End If

            dst("GroupName") = "Chiho06x11"
            dst("DisplayGroupName") = "第六号様式別表十一"
            dst("ToolTip") = "六号十一 民事再生等評価換えが行われる場合以外の再生等欠損金額等及び解散の場合の欠損金額等の控除明細書"

            result.Tables("M_HtsTreePageOrder").Rows.Add(dst)

            '--------------------

            dr = result.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND " _
                                                             + "(NOT GroupName IN ('Chiho06x11'))", NInt(dst("CustomOrder"))))
            ' The new row is excluded by name, so only the other displayed rows at or after its
            ' slot move.
            For Each after In dr
                after("CustomOrder") = NInt(after("CustomOrder")) + 1
            Next

        End If

        Return result
    End Function


#End Region


#Region "×030202_添付資料管理順序マスタ更新_2018"
    ''' <summary>
    ''' Runs the 2018 steps in the same pattern as the 2017 entry point, using VersionUpdate2018_1
    ''' and VersionUpdate2018_2.
    ''' </summary>
    Private Function VersionUpdate2018(userContext As UserContextData, originalData As DataSet, oldData As DataSet, toVersion As Integer) As DataSet
        Dim currentVersion As Integer = NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))
        If currentVersion = 0 Then
            If IsNothing(oldData) = False Then
                ' Brings older data fully through the 2017 steps first, which in turn chains it
                ' through 2016.
                oldData = VersionUpdate2017(userContext, oldData, Nothing, 2)
            End If
        Else
            If IsNothing(oldData) = False Then
                oldData.Dispose()
                oldData = Nothing
            End If
        End If

        If 1 <= toVersion Then
            If currentVersion = 0 Then
                ' A version-0 table that already holds Chiho06x05x06x02, with no oldData, skips
                ' step 1.
                If IsNothing(oldData) = False OrElse originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho06x05x06x02'").Length = 0 Then
                    originalData = VersionUpdate2018_1(userContext, originalData, oldData)

                    If IsNothing(oldData) = False Then
                        oldData.Dispose()
                        oldData = Nothing
                    End If
                End If
            End If
        End If

        If 2 <= toVersion Then
            ' Tested against the version read before step 1, so a version-0 table reaches step 2
            ' whether or not step 1 ran.
            If currentVersion <= 1 Then
                originalData = VersionUpdate2018_2(userContext, originalData)
            End If
        End If

        Return originalData
    End Function


#End Region

End Class
