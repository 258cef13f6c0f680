' Migrates the M_HtsTreePageOrder table of a DataSet to newer ReleaseVersion layouts, one edition
' at a time. The yearly entry functions read the ReleaseVersion of the first row. If an older
' edition's DataSet is supplied, they first bring it up to date through the previous year's entry
' function, then run each numbered step the data has not yet reached. A step either stamps the new
' version in place, or rebuilds the table into an empty clone. The rebuild renumbers MeisaiID and
' DefaultOrder, renames forms and appends new rows, pushing later displayed rows down so
' CustomOrder stays contiguous. The older DataSet is disposed once it has been consumed or is not
' needed.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class HtsOrderConvertLogic

#Region "【バージョンアップ関連】"

#Region "2022年度版"
#Region "2022_2"
    ''' <summary>
    ''' データバージョン2022第2巻作成時対応
    ''' </summary>
    Private Function VersionUpdate2022_2(userContext As UserContextData, originalData As DataSet) As DataSet
        ' ChihoJimusho and JimushoMaster record whether the HojinB06x28 and HojinB06x29 rows are
        ' displayed, and CustomOrder1/CustomOrder2 record their positions. These decide where the
        ' two new rows go in the user's custom order.
        Dim ChihoJimusho As Boolean = False
        Dim JimushoMaster As Boolean = False
        Dim CustomOrder1 As Integer = 0
        Dim CustomOrder2 As Integer = 0


        '未対応の場合、対応済みとする
        If NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 Then
            ' Data still at version 0 only has every row stamped 2 in place and is returned as is,
            ' with no renumbering or new rows. The table must hold at least one row, because
            ' Rows(0) is read.
            With originalData
                For iRow As Integer = 0 To .Tables("M_HtsTreePageOrder").Rows.Count - 1
                    .Tables("M_HtsTreePageOrder").Rows(iRow)("ReleaseVersion") = 2
                Next
            End With
            Return originalData
        End If

        ' Clone copies the schema but no rows, so the rebuilt rows go into a separate DataSet and
        ' originalData's rows are left untouched.
        Dim dstData As DataSet = originalData.Clone       '新しい取得項目を格納するテーブル

        ' An empty filter selects every row, and the sort puts the copied rows into ascending
        ' MeisaiID order.
        Dim rows As DataRow() = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")

        Dim row As DataRow
        Dim rowOld As DataRow
        For Each rowOld In rows
            '現在の行をコピー
            Row = dstData.Tables("M_HtsTreePageOrder").NewRow
            Row.ItemArray = rowOld.ItemArray

            'バージョンセット
            Row("ReleaseVersion") = 2

            Dim wMeisaiID As Integer = NullReplace.NInt(Row("MeisaiID"))
            ' Frees MeisaiID 29 and 30 for the two rows added below. For example, 29 becomes 31
            ' and 30 becomes 32, while 28 stays 28.
            If wMeisaiID >= 29 Then
                Row("MeisaiID") = NullReplace.NInt(Row("MeisaiID")) + 2
            End If

            Dim wDefaultOrder As Integer = NullReplace.NInt(Row("DefaultOrder"))
            ' Frees DefaultOrder 47 and 48 in the same way. For example, 47 becomes 49, while 46
            ' is unchanged.
            If wDefaultOrder >= 47 Then
                Row("DefaultOrder") = NullReplace.NInt(Row("DefaultOrder")) + 2
            End If

            Select Case NullReplace.NStr(Row("GroupName"))
                Case "HojinB06x28"

                    ' Read from rowOld, which holds the same values as the copy. If several rows
                    ' share the group name, the last one in MeisaiID order wins.
                    ChihoJimusho = NullReplace.NBool(rowOld("DisplayKbn"))
                    CustomOrder1 = NullReplace.NInt(rowOld("CustomOrder"))

                Case "HojinB06x29"

                    JimushoMaster = NullReplace.NBool(rowOld("DisplayKbn"))
                    CustomOrder2 = NullReplace.NInt(rowOld("CustomOrder"))

                ' This row's display name and tooltip are widened to cover both the 五の六 and 五の六の三
                ' forms.
                Case "Chiho06x05x06"
                    'ToolTip,DisplayGroupName

                    row("DisplayGroupName") = "第六号様式別表五の六、別表五の六の三"

                    row("ToolTip") = "六号五の六 国内新規雇用者に対する給与等の支給額が増加した場合の付加価値額の控除に関する明細書" & vbCrLf &
                                     "六号五の六の三 給与等の支給額が増加した場合の付加価値額の控除に関する明細書"


            End Select


            dstData.Tables("M_HtsTreePageOrder").Rows.Add(row)
        Next


        ' First new row, HojinB06x31, takes the freed MeisaiID 29 and DefaultOrder 47.
        Row = dstData.Tables("M_HtsTreePageOrder").NewRow

        Row("JimushoID") = userContext.JimushoID         '事務所ID
        Row("MeisaiID") = 29         '明細ID
        Row("ReleaseVersion") = 2         'データバージョン
        Row("DefaultOrder") = 47       '初期表示順
        Row("DisplayKbn") = True

        ' Places the new row right after HojinB06x29 if that is displayed, else after HojinB06x28
        ' if displayed, else at position 1. Example: HojinB06x29 displayed at 12 gives 13.
        If JimushoMaster = False Then

            If ChihoJimusho = False Then
                Row("CustomOrder") = 1

            Else
                Row("CustomOrder") = CustomOrder1 + 1

            End If

        Else
            Row("CustomOrder") = CustomOrder2 + 1

        End If
        Row("GroupName") = "HojinB06x31"        'グループ名
        Row("DisplayGroupName") = "別表六(三十一)"        '表示グループ名
        Row("ToolTip") = "別六(三十一) 給与等の支給額が増加した場合の法人税額の特別控除に関する明細書"        'ツールチップ

        dstData.Tables("M_HtsTreePageOrder").Rows.Add(Row)

        ' Every displayed row at or after the new position moves down by one, and the new row is
        ' excluded by its GroupName. Continuing the example, rows at 13 and 14 become 14 and 15.
        ' Rows with DisplayKbn off keep their CustomOrder.
        rows = dstData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x31'))", NullReplace.NInt(Row("CustomOrder"))))
        For Each rowOld In rows
            rowOld("CustomOrder") = NullReplace.NInt(rowOld("CustomOrder")) + 1
        Next

        ' Second new row, HojinB06x31fx01, takes MeisaiID 30 and DefaultOrder 48, one place after
        ' HojinB06x31. With base 12: HojinB06x31 is 13, this row is 14, and the old row at 13,
        ' already moved to 14, moves again to 15.
        Row = dstData.Tables("M_HtsTreePageOrder").NewRow

        Row("JimushoID") = userContext.JimushoID         '事務所ID
        Row("MeisaiID") = 30         '明細ID
        Row("ReleaseVersion") = 2         'データバージョン
        Row("DefaultOrder") = 48       '初期表示順
        Row("DisplayKbn") = True

        If JimushoMaster = False Then

            If ChihoJimusho = False Then
                Row("CustomOrder") = 2

            Else
                Row("CustomOrder") = CustomOrder1 + 2

            End If

        Else
            Row("CustomOrder") = CustomOrder2 + 2
        End If

        Row("GroupName") = "HojinB06x31fx01"        'グループ名
        Row("DisplayGroupName") = "別表六(三十一)付表一"        '表示グループ名
        Row("ToolTip") = "別六(三十一)付表一 給与等支給額及び比較教育訓練費の額の計算に関する明細書"        'ツールチップ

        dstData.Tables("M_HtsTreePageOrder").Rows.Add(Row)


        rows = dstData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x31fx01'))", NullReplace.NInt(Row("CustomOrder"))))
        For Each rowOld In rows
            rowOld("CustomOrder") = NullReplace.NInt(rowOld("CustomOrder")) + 1
        Next



        Return dstData
    End Function

#End Region
#End Region

#Region "2023年度版"

#Region "2023"

    ''' <summary>
    ''' Entry for the 2023 edition. The old data is only used when the current data is at version 0.
    ''' Otherwise it is disposed, because nothing is carried over from it.
    ''' </summary>
    Private Function VersionUpdate2023(userContext As UserContextData, originalData As DataSet, oldData As DataSet, toVersion As Integer) As DataSet

        Dim orginalVersion As Integer = NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))

        '旧データがあるときの対応
        If orginalVersion = 0 Then
            If Not IsNothing(oldData) Then
                ' Brings the previous edition's data to version 2 first, so its group names and
                ' numbering match what VersionUpdate2023_1 expects, such as HojinB06x31.
                oldData = VersionUpdate2022(userContext, oldData, Nothing, 2)
            End If
        Else
            If Not IsNothing(oldData) Then
                oldData.Dispose()
                oldData = Nothing
            End If
        End If


        '初期データの作成
        If toVersion >= 1 AndAlso orginalVersion = 0 Then
            ' Runs step 1 only from version 0. The old data is disposed right after, because its
            ' rows have been copied.
            originalData = VersionUpdate2023_1(userContext, originalData, oldData)
            If Not IsNothing(oldData) Then
                oldData.Dispose()
                oldData = Nothing
            End If
        End If


        Return originalData
    End Function

#Region "2023_1"
    ''' <summary>
    ''' Without old data, only stamps version 1 in place. With old data, the result is built from
    ''' the old edition's rows rather than originalData's rows: removed forms are dropped, numbers
    ''' are closed up and forms are renamed.
    ''' </summary>
    Private Function VersionUpdate2023_1(userContext As UserContextData, originalData As DataSet, oldData As DataSet) As DataSet

        Dim dataSet As DataSet

        If IsNothing(oldData) Then
            dataSet = originalData
            For i As Integer = 0 To dataSet.Tables("M_HtsTreePageOrder").Rows.Count - 1
                dataSet.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 1
            Next

            Return dataSet
        End If

        '新しい取得項目を格納するテーブル
        dataSet = originalData.Clone
        Dim rows As DataRow() = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
        Dim row As DataRow
        Dim rowOld As DataRow
        For Each rowOld In rows
            ' These four groups are dropped from the new edition. Their numbers are reused by the
            ' renumbering and renaming below.
            If {"HojinB06x26", "HojinB06x28", "HojinB06x29", "HojinB08x01f"}.Contains(NullReplace.NStr(rowOld("GroupName"))) = True Then
                Continue For
            End If
            '現在の行をコピー
            row = dataSet.Tables("M_HtsTreePageOrder").NewRow
            row.ItemArray = rowOld.ItemArray

            row("ReleaseVersion") = 1

            Dim MeisaiID As Integer = NullReplace.NInt(row("MeisaiID"))
            ' Closes the gaps left by dropped rows. For example, 26 becomes 25, 30 becomes 27
            ' (29–34 move by 3), and 40 becomes 36 (36 and up move by 4). The values 27, 28 and 35
            ' are kept as they are.
            If MeisaiID = 26 Then
                row("MeisaiID") = NullReplace.NInt(row("MeisaiID")) - 1
            ElseIf 29 <= MeisaiID AndAlso MeisaiID <= 34 Then
                row("MeisaiID") = NullReplace.NInt(row("MeisaiID")) - 3
            ElseIf MeisaiID >= 36 Then
                row("MeisaiID") = NullReplace.NInt(row("MeisaiID")) - 4
            End If

            Dim DefaultOrder As Integer = NullReplace.NInt(row("DefaultOrder"))
            ' Same idea for DefaultOrder. For example, 20 becomes 19, 47 and 48 become 44 and 45,
            ' and 50 becomes 46. The values below 19, plus 45, 46 and 49, keep their value.
            If 19 <= DefaultOrder AndAlso DefaultOrder <= 44 Then
                row("DefaultOrder") = NullReplace.NInt(row("DefaultOrder")) - 1
            ElseIf DefaultOrder = 47 OrElse DefaultOrder = 48 Then
                row("DefaultOrder") = NullReplace.NInt(row("DefaultOrder")) - 3
            ElseIf DefaultOrder >= 50 Then
                row("DefaultOrder") = NullReplace.NInt(row("DefaultOrder")) - 4
            End If


            ' Renamed rows take over the group names of dropped rows. For example, HojinB06x31
            ' becomes HojinB06x26, and the old HojinB06x26 row was skipped above, so the name is
            ' not duplicated.
            Select Case NullReplace.NStr(row("GroupName"))
                Case "HojinB06x02x02"
                    'ToolTip

                    row("ToolTip") = "別六(二の二) 当期の控除対象外国法人税額に関する明細書"

                Case "HojinB06x03"
                    'ToolTip

                    row("ToolTip") = "別六(三) 外国税額の繰越控除余裕額又は繰越控除限度超過額の計算に関する明細書"

                Case "HojinB06x04"
                    'ToolTip

                    row("ToolTip") = "別六(四) 控除対象外国法人税額に関する明細書"

                Case "HojinB06x09"
                    'ToolTip

                    row("ToolTip") = "別六(九) 一般試験研究費の額に係る法人税額の特別控除に関する明細書"

                Case "HojinB06x10"
                    'ToolTip

                    row("ToolTip") = "別六(十) 中小企業者等の試験研究費の額に係る法人税額の特別控除に関する明細書"

                Case "HojinB06x14"
                    'ToolTip

                    row("ToolTip") = "別六(十四) 特別試験研究費の額に係る法人税額の特別控除に関する明細書"

                Case "HojinB06x18"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x17"

                    row("DisplayGroupName") = "別表六(十七)"

                    row("ToolTip") = "別六(十七) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"

                Case "HojinB06x27"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x25"

                    row("DisplayGroupName") = "別表六(二十五)"

                    row("ToolTip") = "別六(二十五) 中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書"

                Case "HojinB06x31"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x26"

                    row("DisplayGroupName") = "別表六(二十六)"

                    row("ToolTip") = "別六(二十六) 給与等の支給額が増加した場合の法人税額の特別控除に関する明細書"


                Case "HojinB06x31fx01"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x26fx01"

                    row("DisplayGroupName") = "別表六(二十六)付表一"

                    row("ToolTip") = "別六(二十六)付表一 給与等支給額及び比較教育訓練費の額の計算に関する明細書"

                Case "HojinB07x01"
                    'ToolTip

                    row("ToolTip") = "別七(一) 欠損金の損金算入等に関する明細書"

                Case "HojinB10x07"
                    'ToolTip

                    row("ToolTip") = "別十(七) 社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得の特別控除、特定の基金に対する負担金等の損金算入及び特定業績連動給与の損金算入に関する明細書"

                Case "Chiho06x05x06"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "Chiho06x05x06x03"

                    row("DisplayGroupName") = "第六号様式別表五の六の三"

                    row("ToolTip") = "六号五の六の三 給与等の支給額が増加した場合の付加価値額の控除に関する明細書"

            End Select

            dataSet.Tables("M_HtsTreePageOrder").Rows.Add(row)
        Next

        ' Each displayed Chiho20 row is duplicated as Chiho20x01 with the same MeisaiID,
        ' DefaultOrder and CustomOrder. ToList fixes the matched rows before new ones are added to
        ' the same table.
        dataSet.Tables("M_HtsTreePageOrder").AsEnumerable().
            Where(
                Function(r As DataRow)
                    Dim GroupName As String = NullReplace.NStr(r("GroupName"))
                    Dim DisplayKbn As Boolean = NullReplace.NBool(r("DisplayKbn"))
                    Return GroupName = "Chiho20" AndAlso DisplayKbn = True
                End Function).
            OrderBy(
                Function(r As DataRow)
                    Dim CustomOrder As Integer = NullReplace.NInt(r("CustomOrder"))
                    Return CustomOrder
                End Function).
            ToList.
            ForEach(
                Sub(r As DataRow)
                    Dim newRow As DataRow = dataSet.Tables("M_HtsTreePageOrder").NewRow

                    newRow.ItemArray = r.ItemArray
                    newRow("GroupName") = "Chiho20x01"
                    newRow("DisplayGroupName") = "別十二の四x01"
                    dataSet.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                End Sub)


        Return dataSet
    End Function

#End Region
#End Region
#End Region

#Region "2024"

    ''' <summary>
    ''' Entry for the 2024 edition. It follows the 2023 pattern, but the old data is brought only to
    ''' version 1 of 2023, and a second step exists.
    ''' </summary>
    Private Function VersionUpdate2024(userContext As UserContextData, originalData As DataSet, oldData As DataSet, toVersion As Integer) As DataSet

        Dim orginalVersion As Integer = NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))

        '旧データがあるときの対応
        If orginalVersion = 0 Then
            If Not IsNothing(oldData) Then
                oldData = VersionUpdate2023(userContext, oldData, Nothing, 1)
            End If
        Else
            If Not IsNothing(oldData) Then
                oldData.Dispose()
                oldData = Nothing
            End If
        End If

        ' True when originalData already contains a Chiho20x01 row.
        Dim Chiho20Flag = originalData.Tables("M_HtsTreePageOrder").AsEnumerable().
            Any(
                    Function(r As DataRow)
                        Dim GroupName As String = NullReplace.NStr(r("GroupName"))
                        Return GroupName = "Chiho20x01"
                    End Function)

        '初期データの作成
        If toVersion >= 1 AndAlso orginalVersion = 0 Then
            ' Without old data, step 1 runs only when no Chiho20x01 row exists. When it is
            ' skipped, ReleaseVersion stays 0.
            If Not IsNothing(oldData) OrElse Chiho20Flag = False Then
                originalData = VersionUpdate2024_1(userContext, originalData, oldData)
                If Not IsNothing(oldData) Then
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If
        End If

        ' Uses the version read on entry, so after step 1 runs this step runs in the same call.
        ' VersionUpdate2024_2 reads the version again. After step 1 the version is 1, so it
        ' rebuilds the rows. If step 1 was skipped the version is still 0, so it only stamps 2.
        If toVersion >= 2 AndAlso orginalVersion <= 1 Then
            originalData = VersionUpdate2024_2(userContext, originalData)
        End If

        Return originalData
    End Function

#Region "2024_1"
    ''' <summary>
    ''' Builds version 1 from the previous edition's rows, dropping two groups, renumbering,
    ''' renaming, and adding a ChihoIryoHojinShotoku row after Chiho20. CustomOrder defaults to 1
    ''' when no Chiho20 row is seen.
    ''' </summary>
    Private Function VersionUpdate2024_1(userContext As UserContextData, originalData As DataSet, oldData As DataSet) As DataSet

        Dim CustomOrder As Integer = 1
        Dim ChihoJimusho As Boolean = False
        Dim dataSet As DataSet
        Dim row As DataRow

        If IsNothing(oldData) Then
            dataSet = originalData
            For i As Integer = 0 To dataSet.Tables("M_HtsTreePageOrder").Rows.Count - 1
                dataSet.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 1
            Next

            Return dataSet
        End If

        '新しい取得項目を格納するテーブル
        dataSet = originalData.Clone
        Dim rows As DataRow() = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
        Dim rowOld As DataRow
        For Each rowOld In rows
            ' Drops the old HojinB06x12 and HojinB12x13 rows. HojinB06x14 is then renamed to
            ' HojinB06x12 below without a clash.
            If {"HojinB06x12", "HojinB12x13"}.Contains(NullReplace.NStr(rowOld("GroupName"))) = True Then
                Continue For
            End If
            '現在の行をコピー
            row = dataSet.Tables("M_HtsTreePageOrder").NewRow
            row.ItemArray = rowOld.ItemArray

            row("ReleaseVersion") = 1

            Dim MeisaiID As Integer = NullReplace.NInt(row("MeisaiID"))
            ' For example, 23 becomes 22, 35 becomes 34, and 37 becomes 35. Rows at 36 and below
            ' 23 are unchanged.
            If 23 <= MeisaiID AndAlso MeisaiID <= 35 Then
                row("MeisaiID") = NullReplace.NInt(row("MeisaiID")) - 1
            ElseIf MeisaiID >= 37 Then
                row("MeisaiID") = NullReplace.NInt(row("MeisaiID")) - 2
            End If


            Dim DefaultOrder As Integer = NullReplace.NInt(row("DefaultOrder"))
            ' For example, 13 becomes 12, 38 becomes 37, and 40 becomes 38. Rows at 39 and below
            ' 13 are unchanged.
            If 13 <= DefaultOrder AndAlso DefaultOrder <= 38 Then
                row("DefaultOrder") = NullReplace.NInt(row("DefaultOrder")) - 1
            ElseIf DefaultOrder >= 40 Then
                row("DefaultOrder") = NullReplace.NInt(row("DefaultOrder")) - 2
            End If


            Select Case NullReplace.NStr(row("GroupName"))
                Case "HojinB06x07"
                    'ToolTip

                    row("ToolTip") = "別六(七) 特定税額控除規定及び産業競争力基盤強化商品生産用資産を取得した場合の法人税額の特別控除の適用可否の判定に関する明細書"

                Case "HojinB06x14"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x12"

                    row("DisplayGroupName") = "別表六(十二)"

                    row("ToolTip") = "別六(十二) 特別試験研究費の額に係る法人税額の特別控除に関する明細書"

                Case "HojinB06x17"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x15"

                    row("DisplayGroupName") = "別表六(十五)"

                    row("ToolTip") = "別六(十五) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"

                Case "HojinB06x25"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x23"

                    row("DisplayGroupName") = "別表六(二十三)"

                    row("ToolTip") = "別六(二十三) 中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書"

                Case "HojinB06x26"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x24"

                    row("DisplayGroupName") = "別表六(二十四)"

                    row("ToolTip") = "別六(二十四) 給与等の支給額が増加した場合の法人税額の特別控除に関する明細書"

                Case "HojinB06x26fx01"
                    'GroupName,DisplayGroupName,ToolTip

                    row("GroupName") = "HojinB06x24fx01"

                    row("DisplayGroupName") = "別表六(二十四)付表一"

                    row("ToolTip") = "別六(二十四)付表一  給与等支給額、比較教育訓練費の額及び翌期繰越税額控除限度超過額の計算に関する明細書"

                Case "Chiho20"

                    ' If several Chiho20 rows exist, the last one in MeisaiID order sets the
                    ' insertion point.
                    ChihoJimusho = NullReplace.NBool(rowOld("DisplayKbn"))
                    CustomOrder = NullReplace.NInt(rowOld("CustomOrder"))

            End Select

            dataSet.Tables("M_HtsTreePageOrder").Rows.Add(row)
        Next


        ' New row with MeisaiID and DefaultOrder 73. It goes right after Chiho20 when that is
        ' displayed, else at 1. Example: Chiho20 at 40 gives 41.
        row = dataSet.Tables("M_HtsTreePageOrder").NewRow

        row("JimushoID") = userContext.JimushoID     '事務所ID
        row("MeisaiID") = 73       '明細ID
        row("ReleaseVersion") = 1        'データバージョン
        row("DefaultOrder") = 73        '初期表示順
        row("DisplayKbn") = True

        If ChihoJimusho = False Then
            row("CustomOrder") = 1

        Else
            row("CustomOrder") = CustomOrder + 1

        End If

        row("GroupName") = "ChihoIryoHojinShotoku"        'グループ名
        row("DisplayGroupName") = "医療法人等に係る所得金額の計算書"        '表示グループ名
        row("ToolTip") = "医療法人等に係る所得金額の計算書"        'ツールチップ

        dataSet.Tables("M_HtsTreePageOrder").Rows.Add(row)

        ' Displayed rows at or after the new position move down by one, excluding the new row.
        ' Continuing the example, the row at 41 becomes 42.
        rows = dataSet.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('ChihoIryoHojinShotoku'))", NullReplace.NInt(row("CustomOrder"))))

        For Each rowOld In rows
            rowOld("CustomOrder") = NullReplace.NInt(rowOld("CustomOrder")) + 1
        Next


        Return dataSet

    End Function

#End Region

#Region "2024_2"
    ''' <summary>
    ''' From version 0, only stamps 2 in place. Otherwise it copies every row in MeisaiID order into
    ''' a clone with version 2 and replaces the Chiho06x09 tooltip.
    ''' </summary>
    Private Function VersionUpdate2024_2(userContext As UserContextData, originalData As DataSet) As DataSet

        '未対応の場合、対応済みとする
        If NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 Then
            With originalData
                For iRow As Integer = 0 To .Tables("M_HtsTreePageOrder").Rows.Count - 1
                    .Tables("M_HtsTreePageOrder").Rows(iRow)("ReleaseVersion") = 2
                Next
            End With
            Return originalData
        End If

        Dim dataSet As DataSet = originalData.Clone       '新しい取得項目を格納するテーブル
        Dim rows As DataRow() = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
        Dim row As DataRow
        Dim rowOld As DataRow
        For Each rowOld In rows
            '現在の行をコピー
            row = dataSet.Tables("M_HtsTreePageOrder").NewRow
            row.ItemArray = rowOld.ItemArray

            row("ReleaseVersion") = 2

            Select Case NullReplace.NStr(row("GroupName"))
                Case "Chiho06x09"
                    'ToolTip

                    row("ToolTip") = "六号九 欠損金額等及び災害損失欠損金額の控除明細書"

            End Select

            dataSet.Tables("M_HtsTreePageOrder").Rows.Add(row)
        Next

        Return dataSet
    End Function


#End Region
#End Region

#Region "2025年度版"

#Region "2025"
    ''' <summary>
    ''' データバージョン2025年用対応
    ''' </summary>
    Private Function VersionUpdate2025(userContext As UserContextData, originalData As DataSet, oldData As DataSet, toVersion As Integer) As DataSet

        ' Entry for the 2025 edition, which has only step 1. Supplied old data is migrated through
        ' VersionUpdate2024 with target 1 when the current data is at version 0, and is disposed
        ' otherwise.
        Dim orginalVersion As Integer = NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))

        '旧データがあるときの対応
        If orginalVersion = 0 Then
            If Not IsNothing(oldData) Then
                oldData = VersionUpdate2024(userContext, oldData, Nothing, 1)
            End If
        Else
            If Not IsNothing(oldData) Then
                oldData.Dispose()
                oldData = Nothing
            End If
        End If

        '初期データの作成
        If toVersion >= 1 AndAlso orginalVersion = 0 Then
            ' Step 1 runs only from version 0. The old data it received is disposed afterwards.
            originalData = VersionUpdate2025_1(userContext, originalData, oldData)
            If Not IsNothing(oldData) Then
                oldData.Dispose()
                oldData = Nothing
            End If
        End If

        Return originalData
    End Function

#End Region

#End Region

#End Region

End Class
