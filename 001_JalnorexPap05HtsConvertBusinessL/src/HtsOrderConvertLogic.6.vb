' Upgrades the M_HtsTreePageOrder table of a DataSet from one ReleaseVersion to the next. Each
' step either stamps the new ReleaseVersion onto the rows in place, or rebuilds the rows in a
' schema-only Clone of originalData. In a rebuild, source rows are copied in MeisaiID order,
' MeisaiID and DefaultOrder values at or past an insertion point are shifted, and groups are
' renamed. New rows then get a CustomOrder beside a remembered neighbour, and later CustomOrder
' values are moved up. VersionUpdate2022 reads the starting version from the first row, prepares
' or disposes oldData, then chains VersionUpdate2022_1 and VersionUpdate2022_2 as toVersion
' requires.
Imports Jalnorex.Pap05
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.CommonModule
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Partial Public Class HtsOrderConvertLogic

#Region "Version Update"

    ''' <summary>
    ''' バージョン0 -> バージョン1の処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalData">元データテーブル</param>
    ''' <param name="oldData">比較元データテーブル</param>
    Private Function VersionUpdate2021_1(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal oldData As DataSet) As DataSet

        ' Stays False unless a copied row with GroupName HojinKampuSeikyu has a true DisplayKbn,
        ' and then decides how the new rows get their CustomOrder; if several such rows exist, the
        ' one with the highest MeisaiID is read last and wins.
        Dim flgDisplayKbn As Boolean = False
        Dim beforeRow As DataRow
        Dim oldRows() As DataRow
        Dim newData As DataSet

        ' Each entry is {MeisaiID, DefaultOrder, CustomOrder used when the flag is False, offset,
        ' GroupName, DisplayGroupName, ToolTip}, read by position 0 to 6 below, so any new entry
        ' must keep this order.
        Dim addRows As New List(Of Object())

        addRows.Add(New Object() {50, 33, 2, 0 _
                                    , "HojinSaigaiSonshitsu" _
                                    , "災害損失明細" _
                                    , "災害により生じた損失の額に関する明細書"})

        addRows.Add(New Object() {51, 32, 1, 0 _
                        , "HojinSaigaiSonkin" _
                        , "災害損失損金明細" _
                        , "災害損失特別勘定の損金算入に関する明細書"})

        addRows.Add(New Object() {52, 34, 3, 0 _
                        , "HojinSaigaiEkikin" _
                        , "災害損失益金明細" _
                        , "災害損失特別勘定の益金算入に関する明細書"})

        addRows.Add(New Object() {53, 37, 5, 2 _
                        , "HojinSaigaiKampuSeikyu" _
                        , "災害損失還付請求" _
                        , "災害損失の繰戻しによる還付請求書"})

        addRows.Add(New Object() {54, 36, 4, 1 _
                        , "HojinSaigaiKesson" _
                        , "災害損失欠損明細" _
                        , "災害損失欠損金額に関する明細書"})

        ' With no oldData, only ReleaseVersion is stamped onto originalData's own rows and that
        ' same DataSet is returned; the five entries above are not inserted in this branch.
        If IsNothing(oldData) Then
            newData = originalData
            '既存のデータに対して追加データのみを追加
            For index = 0 To newData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                newData.Tables("M_HtsTreePageOrder").Rows(index)("ReleaseVersion") = 1
            Next
        Else
            'コピーであれば、データを全件コピーしてから更新する
            newData = originalData.Clone()
            ' newData is a schema-only Clone, so all its rows come from oldData, not originalData.
            oldRows = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
            For Each oldRow In oldRows
                beforeRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                '基本情報用コピー
                beforeRow.ItemArray = oldRow.ItemArray

                '基本情報用更新処理
                beforeRow("ReleaseVersion") = 1
                Dim meisaiID As Integer = NullReplace.NInt(beforeRow("MeisaiID"))
                ' MeisaiID 50 and above move up by 5 to free 50 to 54 for the five new entries,
                ' e.g. an existing 50 becomes 55.
                If 50 <= meisaiID Then
                    beforeRow("MeisaiID") = (NullReplace.NInt(beforeRow("MeisaiID")) + 5)
                End If
                Dim defaultOrder As Integer = NullReplace.NInt(beforeRow("DefaultOrder"))
                ' DefaultOrder 32 becomes 35 and 33 or more move up by 5, freeing 32, 33, 34, 36
                ' and 37 for the new entries while the old 32 lands between them, e.g. 33 becomes
                ' 38.
                If 32 = defaultOrder Then
                    beforeRow("DefaultOrder") = (NullReplace.NInt(beforeRow("DefaultOrder")) + 3)
                ElseIf 33 <= defaultOrder Then
                    beforeRow("DefaultOrder") = (NullReplace.NInt(beforeRow("DefaultOrder")) + 5)
                End If
                Dim GroupNameStr As String = NullReplace.NStr(beforeRow("GroupName"))
                ' The chain tests GroupNameStr read before any edit, so a renamed row is matched
                ' only once.
                If "HojinB06x08" = GroupNameStr Then
                    beforeRow("ToolTip") = "別六(八) 一般試験研究費に係る法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x11" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x12"
                    beforeRow("DisplayGroupName") = "別表六(十二)"
                    beforeRow("ToolTip") = "別六(十二) 特別試験研究費に係る法人税額の特別控除に関する明細書"
                ElseIf "HojinB10x07" = GroupNameStr Then
                    beforeRow("ToolTip") = "別十(七) 社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得又は連結所得の特別控除、特定の基金に対する負担金等の損金算入及び特定業績連動給与の損金算入に関する明細書"
                ElseIf "HojinB12x12" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB12x13"
                    beforeRow("DisplayGroupName") = "別表十二(十三)"
                    beforeRow("ToolTip") = "別十二(十三) 特別修繕準備金の損金算入に関する明細書"
                ElseIf "HojinKampuSeikyu" = GroupNameStr Then
                    '還付請求書表示区分を保持しておく
                    flgDisplayKbn = NullReplace.NBool(oldRow("DisplayKbn"))
                End If
                newData.Tables("M_HtsTreePageOrder").Rows.Add(beforeRow)
            Next

            ' Sorting by DefaultOrder inserts MeisaiID 51, 50, 52, 54, 53 in that order, which
            ' matters because each insert shifts CustomOrder values the next insert compares
            ' against.
            addRows = addRows.OrderBy(Function(p) p(1)).ToList()

            ' When the refund request row is hidden, after each insert, any row whose CustomOrder
            ' exceeds column 2 moves up by column 3 plus one. For example, HojinSaigaiKampuSeikyu
            ' has offset 2, so those rows move up by 3. When it is shown, every other row at or
            ' above the new row's CustomOrder moves up by one.
            For Each addRow In addRows
                beforeRow = newData.Tables("M_HtsTreePageOrder").NewRow()

                ' New rows take JimushoID from the user context, while copied rows keep the value
                ' they had in oldData.
                beforeRow("JimushoID") = userContext.JimushoID
                beforeRow("MeisaiID") = addRow(0)
                beforeRow("ReleaseVersion") = 1
                beforeRow("DefaultOrder") = addRow(1)
                beforeRow("DisplayKbn") = True
                If Not flgDisplayKbn Then
                    beforeRow("CustomOrder") = addRow(2)
                Else
                    ' Anchored on the current CustomOrder of the row whose MeisaiID equals
                    ' GetMeisaiId.HojinKampuSeikyu, read after earlier inserts have shifted it,
                    ' plus the entry's offset; First throws if no row matches.
                    beforeRow("CustomOrder") = NullReplace.NInt(newData.Tables("M_HtsTreePageOrder").AsEnumerable() _
                                                                                    .Where(Function(x) x("MeisaiID") = Me.GetMeisaiId.HojinKampuSeikyu).First()("CustomOrder")) + NullReplace.NInt(addRow(3))
                End If
                beforeRow("GroupName") = addRow(4)
                beforeRow("DisplayGroupName") = addRow(5)
                beforeRow("ToolTip") = addRow(6)
                newData.Tables("M_HtsTreePageOrder").Rows.Add(beforeRow)

                '還付請求書を表示している場合は追加した行以降のカスタム並び順を1増やす
                If Not flgDisplayKbn Then
                    ' Worked example, a row starting at CustomOrder 2: after 51 (above 1, plus 1)
                    ' it is 3, after 50 it is 4, after 52 it is 5, after 54 (above 4, plus 2) it
                    ' is 7, after 53 (above 5, plus 3) it is 10; the row just added equals rather
                    ' than exceeds column 2, so it does not move.
                    newData.Tables("M_HtsTreePageOrder").AsEnumerable() _
                        .Where(Function(x) x("CustomOrder") > NullReplace.NInt(addRow(2))) _
                        .ToList().ForEach(Sub(x) x("CustomOrder") = NullReplace.NInt(x("CustomOrder")) + CInt(addRow(3) + 1))
                Else
                    ' Worked example with the anchor row at 10: 51 gets 10 and pushes the anchor
                    ' to 11, 50 gets 11, 52 gets 12 leaving the anchor at 13, 54 gets 14 and 53
                    ' gets 15, so the added rows sit around the anchor in DefaultOrder order.
                    Dim newCustomOrder As Integer = NullReplace.NInt(beforeRow("CustomOrder"))
                    newData.Tables("M_HtsTreePageOrder").AsEnumerable() _
                        .Where(Function(x) x IsNot beforeRow AndAlso NullReplace.NInt(x("CustomOrder")) >= newCustomOrder) _
                        .ToList().ForEach(Sub(x) x("CustomOrder") = NullReplace.NInt(x("CustomOrder")) + 1)
                End If
            Next
        End If

        ' Either originalData itself, changed in place, or the rebuilt Clone.
        Return newData
    End Function

    ''' <summary>
    ''' バージョン1 -> バージョン2の処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalData">元データテーブル</param>
    Private Function VersionUpdate2021_2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet

        ' These two remember the copied HojinB06x10 row so the new HojinB06x11 row can be placed
        ' right after it.
        Dim b06x10CustomOrder As Integer = 0
        Dim isDisplayB06x10 As Boolean = False
        Dim newData As DataSet
        Dim beforeRow As DataRow
        Dim rows() As DataRow
        Dim row As DataRow

        ' The branch depends only on the first row's ReleaseVersion, and an empty table makes
        ' Rows(0) throw; at version 0 the rows are stamped with 2 in place and no row is added.
        If NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 Then
            newData = originalData
            '既存のデータに対して追加データのみを追加
            For index = 0 To newData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                newData.Tables("M_HtsTreePageOrder").Rows(index)("ReleaseVersion") = 2
            Next
        Else
            'データを全件コピーしてから更新する
            newData = originalData.Clone()
            ' Unlike VersionUpdate2021_1, the rows copied into the Clone come from originalData
            ' itself.
            rows = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
            For Each oldRow In rows
                beforeRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                '基本情報用コピー
                beforeRow.ItemArray = oldRow.ItemArray

                '基本情報用更新処理
                beforeRow("ReleaseVersion") = 2
                Dim meisaiID As Integer = NullReplace.NInt(beforeRow("MeisaiID"))
                ' Frees MeisaiID 22 for the added row, e.g. 22 becomes 23.
                If 22 <= meisaiID Then
                    beforeRow("MeisaiID") = (NullReplace.NInt(beforeRow("MeisaiID")) + 1)
                End If
                Dim defaultOrder As Integer = NullReplace.NInt(beforeRow("DefaultOrder"))
                ' Frees DefaultOrder 40 for the added row, e.g. 40 becomes 41.
                If 40 <= defaultOrder Then
                    beforeRow("DefaultOrder") = (NullReplace.NInt(beforeRow("DefaultOrder")) + 1)
                End If
                Dim GroupNameStr As String = NullReplace.NStr(beforeRow("GroupName"))
                If "HojinB06x10" = GroupNameStr Then
                    '別表六(十)表示区分、カスタム並び順を保持しておく
                    isDisplayB06x10 = NullReplace.NBool(beforeRow("DisplayKbn"))
                    b06x10CustomOrder = NullReplace.NInt(beforeRow("CustomOrder"))
                ElseIf "HojinB06x24" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x27"
                    beforeRow("DisplayGroupName") = "別表六(二十四)、別表六(二十七)"
                    beforeRow("ToolTip") = "別六(二十四) 給与等の引上げ及び設備投資を行った場合の法人税額の特別控除に関する明細書" + vbCrLf +
                    "別六(二十七) 給与等の支給額が増加した場合の法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x25" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x28"
                    beforeRow("DisplayGroupName") = "別表六(二十五)、別表六(二十八)"
                    beforeRow("ToolTip") = "別六(二十五) 中小企業者等が給与等の引上げを行った場合の法人税額の特別控除に関する明細書" + vbCrLf +
                    "別六(二十八) 中小企業者等の給与等の支給額が増加した場合の法人税額の特別控除に関する明細書"
                ElseIf "Chiho06x05x06x02" = GroupNameStr Then
                    beforeRow("GroupName") = "Chiho06x05x06"
                    beforeRow("DisplayGroupName") = "第六号様式別表五の六、別表五の六の二"
                    beforeRow("ToolTip") = "六号五の六 給与等の支給額が増加した場合の付加価値額の控除に関する明細書" + vbCrLf +
                    "六号五の六の二 給与等の引上げ及び設備投資を行った場合の付加価値額の控除に関する明細書"
                End If
                newData.Tables("M_HtsTreePageOrder").Rows.Add(beforeRow)
            Next

            '別表六(十一)は既存にデータが存在しないため必ず追加する
            beforeRow = newData.Tables("M_HtsTreePageOrder").NewRow()

            beforeRow("JimushoID") = userContext.JimushoID
            beforeRow("MeisaiID") = 22
            beforeRow("ReleaseVersion") = 2
            beforeRow("DefaultOrder") = 40
            beforeRow("DisplayKbn") = True
            ' A hidden or missing HojinB06x10 puts the new row first at CustomOrder 1; otherwise
            ' it goes right after, e.g. HojinB06x10 at 7 gives 8.
            If Not isDisplayB06x10 Then
                beforeRow("CustomOrder") = 1
            Else
                beforeRow("CustomOrder") = (b06x10CustomOrder + 1)
            End If
            beforeRow("GroupName") = "HojinB06x11"
            beforeRow("DisplayGroupName") = "別表六(十一)"
            beforeRow("ToolTip") = "別六(十一) 基準年度比売上金額減少割合及び基準年度試験研究費の額の計算に関する明細書"
            newData.Tables("M_HtsTreePageOrder").Rows.Add(beforeRow)

            '別表六(十一)以降のカスタム並び順を一つ増加させる
            rows = newData.Tables("M_HtsTreePageOrder") _
                    .Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x11'))", NullReplace.NInt(beforeRow("CustomOrder"))))
            ' Only rows with DisplayKbn true at or above the new value move up by 1, and the
            ' GroupName exclusion stops the new row shifting itself; continuing the example, shown
            ' rows at 8 and beyond become 9 and beyond while hidden rows keep their values.
            For Each row In rows
                row("CustomOrder") = (NullReplace.NInt(row("CustomOrder"))) + 1
            Next
        End If

        Return newData
    End Function

    ''' <summary>
    ''' バージョン2以降の処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalData">現在の設定予定のデータセット</param>
    ''' <param name="oldData">比較元データセット</param>
    ''' <param name="toVersion">反映先のバージョン</param>
    Private Function VersionUpdate2022(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal oldData As DataSet, ByVal toVersion As Integer) As DataSet

        Dim isHasMeisaiID As Boolean = False '追加された明細が既存に存在するか
        ' Read once from the first row and never re-read, so both conditions below test the
        ' starting version; an empty table makes Rows(0) throw.
        Dim currentVersion As Integer = NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))

        '既存のリリースバージョンがある場合は更新を行わない（新しいバージョンを作成する）
        If 0 = currentVersion Then
            ' At version 0 oldData is replaced by what VersionUpdate2021 returns for it with
            ' Nothing and 2, before VersionUpdate2022_1 may rebuild from it.
            If Not IsNothing(oldData) Then
                '更新前作成用データが存在する場合、一度更新前作成用データをバージョン0にする。1または比較元のバージョン番号で作成されているデータを0にする
                oldData = Me.VersionUpdate2021(userContext, oldData, Nothing, 2)
            End If
        Else
            'originalDataは更新前作成用データテーブルなのでオフセット以前のデータは破棄してよい
            If Not IsNothing(oldData) Then
                ' Disposing and clearing the local makes later checks treat oldData as absent; the
                ' caller's variable still refers to the disposed DataSet because the parameter is
                ' ByVal.
                oldData.Dispose()
                oldData = Nothing
            End If
        End If
        ' Used only to decide whether VersionUpdate2022_1 runs when there is no oldData.
        isHasMeisaiID = originalData.Tables("M_HtsTreePageOrder").AsEnumerable().Any(Function(x) x.Field(Of Integer)("MeisaiID") = 16 Or x.Field(Of Integer)("MeisaiID") = 17)

        'すべてのバージョンを最新にしたい場合
        If 1 <= toVersion AndAlso 0 = currentVersion Then
            '値がない場合に実行
            If Not IsNothing(oldData) OrElse Not isHasMeisaiID Then
                ' Runs with oldData as a rebuild, or without it as an in-place stamp when neither
                ' MeisaiID 16 nor 17 exists; with no oldData and one of those IDs present the step
                ' is skipped. oldData is disposed afterwards since only this step reads it.
                originalData = Me.VersionUpdate2022_1(userContext, originalData, oldData)
                If Not IsNothing(oldData) Then
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If
        End If

        ' Because currentVersion is the starting value, a table that began at 0 passes through
        ' VersionUpdate2022_1 and then VersionUpdate2022_2 in one call when toVersion is 2 or
        ' more.
        If 2 <= toVersion AndAlso currentVersion <= 1 Then
            originalData = Me.VersionUpdate2022_2(userContext, originalData)
        End If

        Return originalData
    End Function

    ''' <summary>
    ''' バージョン0 -> バージョン1の処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalData">元データテーブル</param>
    ''' <param name="oldData">比較元データテーブル</param>
    Private Function VersionUpdate2022_1(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal oldData As DataSet) As DataSet

        Dim oldRows() As DataRow
        Dim row As DataRow
        Dim newData As DataSet
        Dim beforeRow As DataRow

        'カスタム並び情報が必要なため定型処理ではなく個別実装とする
        Dim isDisplayB06x06 As Boolean = False
        ' This variable and isDisplayB06x06 are filled from the Chiho06x05 row, the neighbour
        ' after which Chiho06x06 is inserted.
        Dim chiho06x06CustomOrder As Integer = 0 '新規作成する第六表カスタム並び

        ' Same split as VersionUpdate2021_1: no oldData means an in-place stamp of version 1 with
        ' nothing added.
        If IsNothing(oldData) Then
            newData = originalData
            '既存のデータに対して追加データのみを追加
            For index = 0 To newData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                newData.Tables("M_HtsTreePageOrder").Rows(index)("ReleaseVersion") = 1
            Next
        Else
            'コピーであれば、データを全件コピーしてから更新する
            newData = originalData.Clone()
            oldRows = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
            For Each oldRow In oldRows
                beforeRow = newData.Tables("M_HtsTreePageOrder").NewRow()
                '基本情報用コピー
                beforeRow.ItemArray = oldRow.ItemArray

                '基本情報用更新処理
                beforeRow("ReleaseVersion") = 1
                Dim meisaiID As Integer = NullReplace.NInt(beforeRow("MeisaiID"))
                ' MeisaiID 70 and above and DefaultOrder 61 and above each move up by 1, freeing
                ' 70 and 61 for Chiho06x06, e.g. 70 becomes 71.
                If 70 <= meisaiID Then
                    beforeRow("MeisaiID") = (NullReplace.NInt(beforeRow("MeisaiID")) + 1)
                End If
                Dim defaultOrder As Integer = NullReplace.NInt(beforeRow("DefaultOrder"))
                If 61 <= defaultOrder Then
                    beforeRow("DefaultOrder") = (NullReplace.NInt(beforeRow("DefaultOrder")) + 1)
                End If
                Dim GroupNameStr As String = NullReplace.NStr(beforeRow("GroupName"))
                ' The renames form a chain (HojinB06x08 to 09, 09 to 10, 10 to 11 and so on);
                ' since every test uses GroupNameStr taken before any edit, each row is renamed at
                ' most once, so an original HojinB06x09 ends as HojinB06x10, not HojinB06x11.
                If "HojinB03x01f" = GroupNameStr Then
                    beforeRow("DisplayGroupName") = "別表三(一)付表一"
                    beforeRow("ToolTip") = "別三(一)付表一 特定同族会社の留保金額から控除する留保控除額の計算に関する明細書"
                ElseIf "HojinB06x08" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x09"
                    beforeRow("DisplayGroupName") = "別表六(九)"
                    beforeRow("ToolTip") = "別六(九) 一般試験研究費に係る法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x09" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x10"
                    beforeRow("DisplayGroupName") = "別表六(十)"
                    beforeRow("ToolTip") = "別六(十) 中小企業者等の試験研究費に係る法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x10" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x11"
                    beforeRow("DisplayGroupName") = "別表六(十一)"
                    beforeRow("ToolTip") = "別六(十一) 試験研究を行った場合の法人税額の特別控除における比較試験研究費の額及び平均売上金額の計算に関する明細書"
                ElseIf "HojinB06x11" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x12"
                    beforeRow("DisplayGroupName") = "別表六(十二)"
                    beforeRow("ToolTip") = "別六(十二) 基準年度比売上金額減少割合及び基準年度試験研究費の額の計算に関する明細書"
                ElseIf "HojinB06x12" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x14"
                    beforeRow("DisplayGroupName") = "別表六(十四)"
                    beforeRow("ToolTip") = "別六(十四) 特別試験研究費に係る法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x14" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x18"
                    beforeRow("DisplayGroupName") = "別表六(十八)"
                    beforeRow("ToolTip") = "別六(十八) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x22" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x26"
                    beforeRow("DisplayGroupName") = "別表六(二十六)"
                    beforeRow("ToolTip") = "別六(二十六) 特定中小企業者等が経営改善設備を取得した場合の法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x23" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x27"
                    beforeRow("DisplayGroupName") = "別表六(二十七)"
                    beforeRow("ToolTip") = "別六(二十七) 中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x27" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x28"
                    beforeRow("DisplayGroupName") = "別表六(二十八)"
                    beforeRow("ToolTip") = "別六(二十八) 国内新規雇用者に対する給与等の支給額が増加した場合の法人税額の特別控除に関する明細書"
                ElseIf "HojinB06x28" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB06x29"
                    beforeRow("DisplayGroupName") = "別表六(二十九)"
                    beforeRow("ToolTip") = "別六(二十九) 中小企業者等の給与等の支給額が増加した場合の法人税額の特別控除に関する明細書"
                ElseIf "HojinB07x02" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB07x03"
                    beforeRow("DisplayGroupName") = "別表七(三)"
                    beforeRow("ToolTip") = "別七(三) 更生欠損金の損金算入及び民事再生等評価換えが行われる場合の再生等欠損金の損金算入に関する明細書"
                ElseIf "HojinB07x03" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB07x04"
                    beforeRow("DisplayGroupName") = "別表七(四)"
                    beforeRow("ToolTip") = "別七(四) 民事再生等評価換えが行われる場合以外の再生等欠損金の損金算入及び解散の場合の欠損金の損金算入に関する明細書"
                ElseIf "HojinB08x01f" = GroupNameStr Then
                    beforeRow("DisplayGroupName") = "別表八(一)付表一"
                    beforeRow("ToolTip") = "別八(一)付表一 支払利子等の額及び受取配当等の額に関する明細書"
                ElseIf "HojinB14x05" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB14x06"
                    beforeRow("DisplayGroupName") = "別表十四(六)"
                    beforeRow("ToolTip") = "別十四(六) 完全支配関係がある法人の間の取引の損益の調整に関する明細書"
                ElseIf "HojinB14x08" = GroupNameStr Then
                    beforeRow("GroupName") = "HojinB14x09"
                    beforeRow("DisplayGroupName") = "別表十四(九)"
                    beforeRow("ToolTip") = "別十四(九) 公益法人等が普通法人等に移行する場合等の益金又は損金算入等に関する明細書"
                ElseIf "Chiho06" = GroupNameStr Then
                    beforeRow("DisplayGroupName") = "第六号様式、第六号様式(その２)"
                    beforeRow("ToolTip") = "六号様式 道府県民税・事業税・特別法人事業税の確定申告書" + vbCrLf +
                    "六号様式(その２) 道府県民税・事業税等の確定申告書"
                ElseIf "Chiho06x02x03" = GroupNameStr Then
                    beforeRow("GroupName") = "Chiho06x02x05"
                    beforeRow("DisplayGroupName") = "第六号様式別表二の五"
                    beforeRow("ToolTip") = "六号二の五、二十号二の五　控除対象還付法人税額又は控除対象個別帰属還付税額の控除明細書"
                ElseIf "Chiho06x05" = GroupNameStr Then
                    '第六号様式別表六表示区分、カスタム並び順を保持しておく
                    isDisplayB06x06 = NullReplace.NBool(oldRow("DisplayKbn"))
                    ' Taken from oldRow; beforeRow holds the same DisplayKbn and CustomOrder
                    ' because neither was changed above.
                    chiho06x06CustomOrder = NullReplace.NInt(oldRow("CustomOrder"))
                End If
                newData.Tables("M_HtsTreePageOrder").Rows.Add(beforeRow)
            Next

            '個別実装部分

            '第六号様式別表六は既存にデータが存在しないため必ず追加する
            beforeRow = newData.Tables("M_HtsTreePageOrder").NewRow()

            beforeRow("JimushoID") = userContext.JimushoID
            beforeRow("MeisaiID") = 70
            beforeRow("ReleaseVersion") = 1
            beforeRow("DefaultOrder") = 61
            beforeRow("DisplayKbn") = True
            ' A hidden or missing Chiho06x05 sends the new row to CustomOrder 1; otherwise it goes
            ' right after, e.g. 12 gives 13.
            If Not isDisplayB06x06 Then
                beforeRow("CustomOrder") = 1
            Else
                beforeRow("CustomOrder") = (chiho06x06CustomOrder + 1)
            End If
            beforeRow("GroupName") = "Chiho06x06"
            beforeRow("DisplayGroupName") = "第六号様式別表六"
            beforeRow("ToolTip") = "六号六 収入金額に関する計算書"
            newData.Tables("M_HtsTreePageOrder").Rows.Add(beforeRow)

            '第六号様式別表六が表示の場合、カスタム並び順はdesc順なので、自身以降を自身のカスタム並び順も一つ増加させる
            Dim rows() As DataRow = newData.Tables("M_HtsTreePageOrder") _
                    .Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('Chiho06x06'))", NullReplace.NInt(beforeRow("CustomOrder"))))
            ' Shown rows at or above the new value, other than Chiho06x06 rows, move up by 1; e.g.
            ' with the new row at 1 every shown row moves up so the new row is alone at 1, while
            ' hidden rows stay put.
            For Each row In rows
                row("CustomOrder") = (NullReplace.NInt(row("CustomOrder"))) + 1
            Next
        End If

        Return newData
    End Function

#End Region

End Class
