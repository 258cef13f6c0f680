' Upgrades a per-office page-order table (M_HtsTreePageOrder) inside a DataSet to a newer release
' layout, renumbering rows and appending new form entries. VersionUpdate2016 is the entry point
' here. It reads the data's version from the first row, conditionally passes an older dataset
' through VersionUpdate2015, then runs VersionUpdate2016_1 and VersionUpdate2016_2 in turn. Each
' step either stamps the new ReleaseVersion onto every row in place, or copies rows into a
' schema-only clone with shifted MeisaiID and DefaultOrder values and inserts the added groups.
' Each inserted group gets a CustomOrder, and every displayed row at or after that position is
' pushed back so the new row takes that slot.
Imports System.Text
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.OracleControl

Partial Public Class HtsOrderConvertLogic

#Region "バージョンアップ処理"

    '----------------------------
    '2015年のバージョンアップ処理
    '-----------------------
    '  事業税外形課税の別表追加に伴う
    '  バージョンアップ処理
    '-----------------------
    Private Function VersionUpdate2015_2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet

        ' 取込みフラグ
        Dim capitalFlag As Boolean = False
        ' Each flag ends up holding the DisplayKbn of its matching row (HojinB10x06 for
        ' capitalFlag, Chiho06x05x05 for expenseFlag). If several rows share that group name, the
        ' one visited last in the descending MeisaiID walk wins. The flags decide whether the new
        ' rows go to the front or right after those rows.
        Dim expenseFlag As Boolean = False

        ' 初期処理
        Dim updateData As DataSet
        ' The version is read from the first row only, so the table must hold at least one row.
        ' Version zero upgrades the rows in place and returns the same DataSet. Any other value
        ' builds a new DataSet from a schema-only Clone and returns that.
        Dim insRow As DataRow
        Dim selectRows() As DataRow

        '判定処理
        If NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion")) = 0 Then
            ' データVerが０の場合は、そのままバージョンアップする

            updateData = originalData

            ' In the zero branch no rows are added or renumbered; only the version column changes,
            ' and the caller's DataSet itself is modified.
            For i As Integer = 0 To updateData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                updateData.Tables("M_HtsTreePageOrder").Rows(i).Item("ReleaseVersion") = 2
            Next
        Else
            ' データVerが１の場合の追加処理
            updateData = originalData.Clone

            ' The empty filter selects every row, and the copy runs in descending MeisaiID order,
            ' which also fixes which duplicate sets the flags below.
            selectRows = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")

            For Each v_row As DataRow In selectRows
                ' 順序情報を追加する
                insRow = updateData.Tables("M_HtsTreePageOrder").NewRow
                ' ItemArray copies all column values at once, so the new row starts as a duplicate
                ' of the source row, including its CustomOrder and DisplayKbn.
                insRow.ItemArray = v_row.ItemArray

                insRow.Item("ReleaseVersion") = 2

                ' 基本情報の更新
                Dim intMeisaiId As Integer
                Dim intDefaultOrder As Integer

                intMeisaiId = NInt(insRow.Item("MeisaiID")) '明細ID

                ' Shifting 10–65 by one frees MeisaiID 10 for HojinB06x01f, and shifting 66 and up
                ' by three frees 67 and 68 for the two Chiho rows. For example, 30 becomes 31 and
                ' 66 becomes 69.
                If intMeisaiId >= 10 AndAlso intMeisaiId <= 65 Then
                    insRow.Item("MeisaiID") = NInt(insRow.Item("MeisaiID")) + 1
                ElseIf intMeisaiId >= 66 Then
                    insRow.Item("MeisaiID") = NInt(insRow.Item("MeisaiID")) + 3
                End If

                intDefaultOrder = NInt(insRow.Item("DefaultOrder")) '既定の順序

                ' The same idea applies to DefaultOrder: 17 is freed for HojinB06x01f and 64–65
                ' for the Chiho rows. For example, 62 becomes 63 and 63 becomes 66.
                If intDefaultOrder >= 17 AndAlso intDefaultOrder <= 62 Then
                    insRow.Item("DefaultOrder") = NInt(insRow.Item("DefaultOrder")) + 1
                ElseIf intDefaultOrder >= 63 Then
                    insRow.Item("DefaultOrder") = NInt(insRow.Item("DefaultOrder")) + 3
                End If

                ' 資本金の有無を確認
                If NStr(insRow.Item("GroupName")) = "HojinB10x06" Then
                    capitalFlag = NBool(insRow.Item("DisplayKbn"))
                End If

                ' 区分金額の有無を確認
                If NStr(insRow.Item("GroupName")) = "Chiho06x05x05" Then
                    expenseFlag = NBool(insRow.Item("DisplayKbn"))
                End If

                updateData.Tables("M_HtsTreePageOrder").Rows.Add(insRow)

            Next

            ' HojinB06x01f is inserted after the copy loop. Its CustomOrder is 1 when HojinB10x06
            ' is hidden, otherwise one past HojinB10x06's current CustomOrder.
            insRow = updateData.Tables("M_HtsTreePageOrder").NewRow
            insRow.Item("JimushoID") = userContext.JimushoID
            insRow.Item("MeisaiID") = 10
            insRow.Item("ReleaseVersion") = 2
            insRow.Item("DefaultOrder") = 17
            insRow.Item("DisplayKbn") = True

            '一度資本金を取り込んでいる場合は順序を後ろに入れる
            If Not capitalFlag Then
                insRow.Item("CustomOrder") = 1
            Else
                selectRows = updateData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB10x06'")
                ' The lookup always finds a row here, because capitalFlag can only be true after a
                ' HojinB10x06 row was copied into the table.
                insRow.Item("CustomOrder") = NInt(selectRows(0).Item("CustomOrder")) + 1
            End If

            insRow.Item("GroupName") = "HojinB06x01f"
            insRow.Item("DisplayGroupName") = "別表六(一)付表"
            insRow.Item("ToolTip") = "別六(一)付表 所得税額の控除に係る元本所有期間割合の計算等に関する明細書"

            updateData.Tables("M_HtsTreePageOrder").Rows.Add(insRow)

            ' 後続項目の順序を１つずつ繰り下げる
            selectRows = updateData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x01f'))", NInt(insRow.Item("CustomOrder"))))

            ' Only displayed rows are shifted, and the new row is excluded by name so it keeps its
            ' slot; hidden rows keep their CustomOrder. For example, with the new row at 4, the
            ' old 4 becomes 5, 5 becomes 6, and 3 is untouched.
            For Each v_row As DataRow In selectRows
                v_row.Item("CustomOrder") = NInt(v_row.Item("CustomOrder")) + 1
            Next

            ' The position of Chiho06x05x06 is worked out after HojinB06x01f has been inserted and
            ' the list shifted.
            insRow = updateData.Tables("M_HtsTreePageOrder").NewRow
            insRow.Item("JimushoID") = userContext.JimushoID
            insRow.Item("MeisaiID") = 67
            insRow.Item("ReleaseVersion") = 2
            insRow.Item("DefaultOrder") = 64
            insRow.Item("DisplayKbn") = True

            '一度区分金額を取り込んでいる場合は順序を後ろに入れる
            If Not expenseFlag Then

                ' When Chiho06x05x05 is hidden, the row goes to the top. It takes position 2
                ' behind HojinB06x01f if that row was put at 1, or position 1 when HojinB06x01f
                ' followed HojinB10x06 instead.
                If Not capitalFlag Then
                    insRow.Item("CustomOrder") = 2
                Else
                    insRow.Item("CustomOrder") = 1
                End If
            Else
                selectRows = updateData.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho06x05x05'")
                ' This reads Chiho06x05x05's CustomOrder after the earlier shift, so the new row
                ' sits directly after it wherever it now lies.
                insRow.Item("CustomOrder") = NInt(selectRows(0).Item("CustomOrder")) + 1
            End If

            insRow.Item("GroupName") = "Chiho06x05x06"
            insRow.Item("DisplayGroupName") = "第六号様式別表五の六"
            insRow.Item("ToolTip") = "六号五の六 雇用者給与等支給額が増加した場合の付加価値額の控除に関する明細書"

            updateData.Tables("M_HtsTreePageOrder").Rows.Add(insRow)

            ' 後続項目の順序を１つずつ繰り下げる
            selectRows = updateData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'Chiho06x05x06')", NInt(insRow.Item("CustomOrder"))))

            For Each v_row As DataRow In selectRows
                v_row.Item("CustomOrder") = NInt(v_row.Item("CustomOrder")) + 1
            Next

            ' Chiho06x05x07 follows Chiho06x05x06: either 3 or 2 at the top, or two past
            ' Chiho06x05x05, whose own order was below the shifted range and did not move. For
            ' example, with x05 at 8, x06 goes to 9 and x07 to 10.
            insRow = updateData.Tables("M_HtsTreePageOrder").NewRow
            insRow.Item("JimushoID") = userContext.JimushoID
            insRow.Item("MeisaiID") = 68
            insRow.Item("ReleaseVersion") = 2
            insRow.Item("DefaultOrder") = 65
            insRow.Item("DisplayKbn") = True

            ' 一度区分金額を取り込んでいる場合は順序を後ろに入れる
            If Not expenseFlag Then
                If Not capitalFlag Then
                    insRow.Item("CustomOrder") = 3
                Else
                    insRow.Item("CustomOrder") = 2
                End If
            Else
                selectRows = updateData.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho06x05x05'")
                insRow.Item("CustomOrder") = NInt(selectRows(0).Item("CustomOrder")) + 2
            End If

            insRow.Item("GroupName") = "Chiho06x05x07"
            insRow.Item("DisplayGroupName") = "第六号様式別表五の七"
            insRow.Item("ToolTip") = "六号五の七 平成27年改正法附則第8条又は第9条の控除額に関する計算書"

            updateData.Tables("M_HtsTreePageOrder").Rows.Add(insRow)

            ' 後続項目の順序を１つずつ繰り下げる
            selectRows = updateData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'Chiho06x05x07')", NInt(insRow.Item("CustomOrder"))))

            For Each v_row As DataRow In selectRows
                v_row.Item("CustomOrder") = NInt(v_row.Item("CustomOrder")) + 1
            Next

        End If

        '戻り値
        VersionUpdate2015_2 = updateData

    End Function

#End Region

#Region "バージョンアップ処理"

    '----------------------------
    '2016年のバージョンアップ処理
    '-----------------------
    Private Function VersionUpdate2016(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal oldData As DataSet, ByVal toVersion As Integer) As DataSet
        Dim nowVersion As Integer

        ' nowVersion is captured once here and never re-read. So after VersionUpdate2016_1 stamps
        ' version 1, the second step still runs, because its test uses this starting value.
        nowVersion = NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion"))

        '2015法人の変更等に伴うバージョンアップ項目追加処理
        If nowVersion = 0 Then
            ' At version 0, a supplied oldData is first upgraded through VersionUpdate2015 with
            ' target 2, and the result replaces oldData. At any other version oldData is disposed
            ' and set to Nothing.
            If Not IsNothing(oldData) Then
                oldData = VersionUpdate2015(userContext, oldData, Nothing, 2)
            End If
        Else
            If Not IsNothing(oldData) Then
                oldData.Dispose()
                oldData = Nothing
            End If
        End If

        If 1 <= toVersion _
            AndAlso nowVersion = 0 Then

            ' Step one runs when there is an oldData to copy from, or when the current data has no
            ' HojinB06x02 row. With neither, VersionUpdate2016_1 is skipped.
            If Not IsNothing(oldData) OrElse originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x02'").Length = 0 Then
                'データVerが０の場合は項目を追加
                originalData = VersionUpdate2016_1(userContext, originalData, oldData)

                ' oldData is no longer needed once VersionUpdate2016_1 has copied rows from it.
                If Not IsNothing(oldData) Then
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If

        End If

        ' nowVersion <= 1 covers data that started at 1 as well as data that started at 0.
        ' toVersion decides how far the chain goes; for example, toVersion 1 stops after step one.
        If 2 <= toVersion _
            AndAlso nowVersion <= 1 Then

            'データVerが１の場合は項目を追加
            originalData = VersionUpdate2016_2(userContext, originalData)

        End If

        '戻り値
        Return originalData

    End Function

    '-----------------------
    '2016年の法人税改正に伴うバージョンアップ項目追加処理
    '※2015/12/23にて作成
    '-----------------------
    Private Function VersionUpdate2016_1(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal oldData As DataSet) As DataSet

        'バージョンアップ用
        Dim updateData As DataSet

        ' With no oldData, the current rows are only restamped to version 1 in place. Otherwise
        ' the result is a schema-only Clone of originalData filled from oldData's rows, and
        ' originalData's own rows are not copied.
        Dim selectRows() As DataRow
        Dim v_row As DataRow
        Dim insRow As System.Data.DataRow = Nothing

        '一時退避用変数
        Dim tmpOrder37 As Integer = 0
        ' tmpFlag37/tmpOrder37 and tmpFlag38/tmpOrder38 hold the DisplayKbn and CustomOrder of the
        ' dropped HojinB06x07 and HojinB06x08 rows. tmpFlag80 holds Chiho06x02x03's DisplayKbn.
        Dim tmpFlag37 As Boolean = False
        Dim tmpOrder38 As Integer = 0
        Dim tmpFlag38 As Boolean = False
        Dim tmpFlag80 As Boolean = False

        Dim rowIndex As Integer
        Dim groupName As String

        ' i is reused: first as the loop index in the in-place branch, then to hold each row's
        ' MeisaiID and DefaultOrder before they are remapped.
        Dim i As Integer '順序
        ' Remembers Chiho07x02B01's slot, so Chiho07x02 can take the next one and the final shift
        ' starts there.
        Dim tmpCustomOrder As Integer = 0

        ' 判定処理
        If IsNothing(oldData) Then
            'データVerが０の場合は項目を追加
            updateData = originalData

            For i = 0 To updateData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                'バージョンナンバーを1に変更する
                updateData.Tables("M_HtsTreePageOrder").Rows(i).Item("ReleaseVersion") = 1

            Next

        Else
            'データVerが1の場合は項目を追加

            updateData = originalData.Clone

            ' Rows are read from oldData, not originalData, in descending MeisaiID order.
            selectRows = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")

            For Each v_row In selectRows

                '不要グループは追加をしない
                groupName = NStr(v_row.Item("GroupName"))

                ' The first three groups are dropped with no state kept. HojinB06x07 and
                ' HojinB06x08 are dropped too, but their display state is kept for HojinB06x06
                ' below. The test reads the source name, so rows later renamed to HojinB06x07 or
                ' HojinB06x08 are never dropped.
                If groupName = "HojinB06x19" Then               '新規別10・17項追加（自動取込み）
                ElseIf groupName = "FukkoHojinB01" Then         '新規別1項復興特別所得税額（別表追加）
                ElseIf groupName = "FukkoHojinB02" Then         '新規別2項復興特別所得税額に関する控除超過額（別表追加）
                ElseIf groupName = "HojinB06x07" Then              '試験研究費総額（運用が異なるため順序自動設定はしない）
                    tmpFlag37 = NBool(v_row.Item("DisplayKbn"))
                    tmpOrder37 = NInt(v_row.Item("CustomOrder"))
                ElseIf groupName = "HojinB06x08" Then              '中小企業技術基盤強化法（運用が異なるため順序自動設定はしない）
                    tmpFlag38 = NBool(v_row.Item("DisplayKbn"))
                    tmpOrder38 = NInt(v_row.Item("CustomOrder"))
                Else
                    'データセット作成

                    insRow = updateData.Tables("M_HtsTreePageOrder").NewRow
                    insRow.ItemArray = v_row.ItemArray

                    insRow.Item("ReleaseVersion") = 1

                    '○順序設定
                    'ここは若干怪しい。
                    i = NInt(insRow.Item("MeisaiID"))
                    ' In the MeisaiID remap, 11 moves to 15 while 12–15 move down to 11–14. 19–23
                    ' drop by 2, 25–51 and 71 up drop by 3, and 54–70 drop by 5. Values such as
                    ' 16–18, 24, 52 and 53 are kept; for example, 60 becomes 55 and 80 becomes 77.
                    If i = 11 Then
                        insRow.Item("MeisaiID") = 15
                    ElseIf i >= 12 AndAlso i <= 15 Then
                        insRow.Item("MeisaiID") = NInt(insRow.Item("MeisaiID")) - 1
                    ElseIf i >= 19 AndAlso i <= 23 Then
                        insRow.Item("MeisaiID") = NInt(insRow.Item("MeisaiID")) - 2
                    ElseIf (i >= 25 AndAlso i <= 51) OrElse (i >= 71) Then
                        insRow.Item("MeisaiID") = NInt(insRow.Item("MeisaiID")) - 3
                    ElseIf i >= 54 AndAlso i <= 70 Then
                        insRow.Item("MeisaiID") = NInt(insRow.Item("MeisaiID")) - 5
                    End If

                    ' In the DefaultOrder remap, 20–36 drop by 1, 38 by 2, 40–43 and 71–73 by 3,
                    ' 45–52 by 4, and 54–70 by 5. 37, 39, 44, 53 and values above 73 keep their
                    ' number; for example, 50 becomes 46.
                    i = NInt(insRow.Item("DefaultOrder"))
                    If i >= 20 AndAlso i <= 36 Then
                        insRow.Item("DefaultOrder") = NInt(insRow.Item("DefaultOrder")) - 1
                    ElseIf i = 38 Then
                        insRow.Item("DefaultOrder") = NInt(insRow.Item("DefaultOrder")) - 2
                    ElseIf (i >= 40 AndAlso i <= 43) OrElse (i >= 71 AndAlso i <= 73) Then
                        insRow.Item("DefaultOrder") = NInt(insRow.Item("DefaultOrder")) - 3
                    ElseIf i >= 45 AndAlso i <= 52 Then
                        insRow.Item("DefaultOrder") = NInt(insRow.Item("DefaultOrder")) - 4
                    ElseIf i >= 54 AndAlso i <= 70 Then
                        insRow.Item("DefaultOrder") = NInt(insRow.Item("DefaultOrder")) - 5
                    End If

                    '○変更項目
                    groupName = NStr(insRow.Item("GroupName"))

                    If groupName = "HojinB06x02" Then               '外国税額に関する明細書
                        insRow.Item("GroupName") = "HojinB06x05x02"
                        insRow.Item("DisplayGroupName") = "別表六(五の二)"
                        insRow.Item("ToolTip") = "別六(五の二) 外国税額の控除に関する明細書"
                    ElseIf groupName = "HojinB06x06" Then           '試験研究費等（当項目所得税別表と連動）
                        insRow.Item("ToolTip") = "別六(六) 試験研究費の総額に係る法人税額の特別控除又は中小企業者等が試験研究を行った場合の法人税額の特別控除及び特別試験研究費の額に係る法人税額の特別控除に関する明細書"

                        ' A hidden HojinB06x06 is made visible at the dropped HojinB06x07's
                        ' position if that row was shown, else at HojinB06x08's; if neither was
                        ' shown it stays hidden. The tmp values are only set if those rows came
                        ' earlier in the descending walk, meaning they had a higher MeisaiID than
                        ' HojinB06x06.
                        If Not NBool(insRow.Item("DisplayKbn")) Then

                            If tmpFlag37 Then
                                insRow.Item("DisplayKbn") = True
                                insRow.Item("CustomOrder") = tmpOrder37
                            ElseIf tmpFlag38 Then
                                insRow.Item("DisplayKbn") = True
                                insRow.Item("CustomOrder") = tmpOrder38
                            End If

                        End If
                    ElseIf groupName = "HojinB06x09" Then           '試験研究費増加額等に係る法人税額の特別控除-大法人
                        insRow.Item("GroupName") = "HojinB06x07"
                        insRow.Item("DisplayGroupName") = "別表六(七)"
                        insRow.Item("ToolTip") = "別六(七) 試験研究費の増加額等に係る法人税額の特別控除に関する明細書"
                    ElseIf groupName = "HojinB06x10" Then           '試験研究の場合の法人税額の特別控除△
                        insRow.Item("GroupName") = "HojinB06x08"
                        insRow.Item("DisplayGroupName") = "別表六(八)"
                        insRow.Item("ToolTip") = "別六(八) 試験研究の特別控除における平均売上金額、比較試験研究費等の額の計算に関する明細書"
                    ElseIf groupName = "HojinB06x12" Then           '中小企業者等が機械等を取得した場合△
                        insRow.Item("GroupName") = "HojinB06x10"
                        insRow.Item("DisplayGroupName") = "別表六(十)"
                        insRow.Item("ToolTip") = "別六(十) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"
                    ElseIf groupName = "HojinB06x18" Then           '雇用者の数が増加した場合又は特定の地域において雇用者の数が増加した場合
                        insRow.Item("GroupName") = "HojinB06x16"
                        insRow.Item("DisplayGroupName") = "別表六(十六)"
                        insRow.Item("ToolTip") = "別六(十六) 雇用者の数が増加した場合又は特定の地域において雇用者の数が増加した場合の法人税額の特別控除に関する明細書"
                    ElseIf groupName = "HojinB06x18f" Then          '雇用者の数が増加した場合又は特定の地域において雇用者の数が増加した場合
                        insRow.Item("GroupName") = "HojinB06x16f"
                        insRow.Item("DisplayGroupName") = "別表六(十六)付表"
                        insRow.Item("ToolTip") = "別六(十六)付表 基準雇用者数等、給与等支給額及び比較給与等支給額の計算に関する明細書"
                    ElseIf groupName = "HojinB06x20" Then           '特定中小企業者等が経営改善設備を取得した場合△
                        insRow.Item("GroupName") = "HojinB06x18"
                        insRow.Item("DisplayGroupName") = "別表六(十八)"
                        insRow.Item("ToolTip") = "別六(十八) 特定中小企業者等が経営改善設備を取得した場合の法人税額の特別控除に関する明細書"
                    ElseIf groupName = "HojinB06x21" Then           '雇用者給与等支給額が増加した場合△
                        insRow.Item("GroupName") = "HojinB06x19"
                        insRow.Item("DisplayGroupName") = "別表六(十九)"
                        insRow.Item("ToolTip") = "別六(十九) 雇用者給与等支給額が増加した場合の法人税額の特別控除に関する明細書"
                    ElseIf groupName = "HojinB06x22" Then           '生産性向上設備等を取得した場合
                        insRow.Item("GroupName") = "HojinB06x20"
                        insRow.Item("DisplayGroupName") = "別表六(二十)"
                        insRow.Item("ToolTip") = "別六(二十) 生産性向上設備等を取得した場合の法人税額の特別控除に関する明細書"
                    ElseIf groupName = "HojinB06x25" Then           '法人税の額から控除される特別控除額
                        insRow.Item("GroupName") = "HojinB06x23"
                        insRow.Item("DisplayGroupName") = "別表六(二十三)"
                        insRow.Item("ToolTip") = "別六(二十三) 法人税の額から控除される特別控除額に関する明細書"
                    ElseIf groupName = "HojinB06x25f" Then          '前期繰越分に係る調整前法人税額超過構成額に関する明細書
                        insRow.Item("GroupName") = "HojinB06x23f"
                        insRow.Item("DisplayGroupName") = "別表六(二十三)付表"
                        insRow.Item("ToolTip") = "別六(二十三)付表 前期繰越分に係る調整前法人税額超過構成額に関する明細書"
                    ElseIf groupName = "HojinB08x01f" Then          '受取配当等の額の明細　△法人税別表と対応
                        insRow.Item("DisplayGroupName") = "別表八(一)明細"
                        insRow.Item("ToolTip") = "別八(一)明細 受取配当等の額の明細"
                    ElseIf groupName = "HojinB10x06" Then           '社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得又は連結所得の特別控除及び特定の基金に対する負担金等の損金算入に関する明細書
                        insRow.Item("ToolTip") = "別十(六) 社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得又は連結所得の特別控除及び特定の基金に対する負担金等の損金算入に関する明細書"
                    ElseIf groupName = "HojinB14x04" Then           '完全支配関係がある法人の間の取引の損益の調整に関する明細書
                        insRow.Item("GroupName") = "HojinB14x05"
                        insRow.Item("DisplayGroupName") = "別表十四(五)"
                        insRow.Item("ToolTip") = "別十四(五) 完全支配関係がある法人の間の取引の損益の調整に関する明細書"
                    ElseIf groupName = "HojinB14x07" Then           '公益法人等が普通法人に移行する場合等の益金又は損金の額に算入される退職給与負債調整勘定及び引当金勘定の金額に関する明細書
                        insRow.Item("GroupName") = "HojinB14x08"
                        insRow.Item("DisplayGroupName") = "別表十四(八)"
                        insRow.Item("ToolTip") = "別十四(八) 公益法人等が普通法人に移行する場合等の益金又は損金算入等に関する明細書"
                    ElseIf groupName = "Chiho06x02x03" Then         '所得対象別内訳
                        ' tmpFlag80 decides whether the new Chiho07x02B01 goes right after
                        ' Chiho06x02x03 or to the top.
                        tmpFlag80 = NBool(insRow.Item("DisplayKbn"))
                    End If

                    updateData.Tables("M_HtsTreePageOrder").Rows.Add(insRow)

                End If
            Next

            '別表六(二の三)を追加(CustomOrderの仕組上、新規項目は後の項目に設定)
            selectRows = updateData.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "CustomOrder ASC")

            ' Renumbers displayed rows to 1..n in their current CustomOrder order, closing gaps
            ' left by dropped rows. For example, 1, 2, 4, 7 becomes 1, 2, 3, 4. Hidden rows keep
            ' their old values.
            For rowIndex = 0 To selectRows.Length - 1
                selectRows(rowIndex).Item("CustomOrder") = rowIndex + 1
            Next

            ' Chiho07x02B01 (MeisaiID 67, DefaultOrder 66) is placed first, then Chiho07x02
            ' (MeisaiID 66, DefaultOrder 67) right after it. The pair goes at position 1 or just
            ' after Chiho06x02x03.
            insRow = updateData.Tables("M_HtsTreePageOrder").NewRow
            insRow.Item("JimushoID") = userContext.JimushoID
            insRow.Item("MeisaiID") = 67
            insRow.Item("ReleaseVersion") = 1
            insRow.Item("DefaultOrder") = 66
            insRow.Item("DisplayKbn") = True

            '所得対象別内訳書があれば新規行をその下に設定
            If Not tmpFlag80 Then
                '所得別内訳がなければ先頭行に設定
                insRow.Item("CustomOrder") = 1
            Else
                selectRows = updateData.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho06x02x03'")
                ' The lookup always finds a row here, because tmpFlag80 is only true after a
                ' Chiho06x02x03 row was copied.
                insRow.Item("CustomOrder") = NInt(selectRows(0).Item("CustomOrder")) + 1
            End If

            tmpCustomOrder = NInt(insRow.Item("CustomOrder"))

            'グループ名変更
            insRow.Item("GroupName") = "Chiho07x02B01"
            insRow.Item("DisplayGroupName") = "第七号の二様式別表一"
            insRow.Item("ToolTip") = "七号の二別一、二十号の四別一  控除余裕額又は控除限度額を超える外国税額の計算に関する明細書"
            updateData.Tables("M_HtsTreePageOrder").Rows.Add(insRow)

            insRow = updateData.Tables("M_HtsTreePageOrder").NewRow
            insRow.Item("JimushoID") = userContext.JimushoID
            insRow.Item("MeisaiID") = 66
            insRow.Item("ReleaseVersion") = 1
            insRow.Item("DefaultOrder") = 67
            insRow.Item("DisplayKbn") = True
            insRow.Item("CustomOrder") = tmpCustomOrder + 1

            'グループ名変更
            insRow.Item("GroupName") = "Chiho07x02"
            insRow.Item("DisplayGroupName") = "第七号の二様式"
            insRow.Item("ToolTip") = "七号の二、二十号の四  外国の法人税等の額の控除に関する明細書"
            updateData.Tables("M_HtsTreePageOrder").Rows.Add(insRow)

            ' 後続項目の順序を１つずつ繰り下げる
            selectRows = updateData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'Chiho07x02') AND (NOT GroupName = 'Chiho07x02B01')", tmpCustomOrder))

            ' The two new rows take two slots, so displayed rows from tmpCustomOrder on move by 2.
            ' For example, with Chiho06x02x03 at 5, the new rows take 6 and 7, the old 6 becomes
            ' 8, and 5 stays.
            For Each v_row In selectRows
                v_row.Item("CustomOrder") = NInt(v_row.Item("CustomOrder")) + 2
            Next

        End If

        '戻り値
        VersionUpdate2016_1 = updateData

    End Function

#End Region

End Class
