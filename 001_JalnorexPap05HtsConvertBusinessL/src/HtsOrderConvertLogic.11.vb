' Upgrades the M_HtsTreePageOrder table of a DataSet through numbered release steps. Each step
' renumbers MeisaiID and DefaultOrder, renames GroupName values along with their display names and
' tooltips, drops retired groups and renumbers CustomOrder. The ReleaseVersion read from the
' table's first row decides which steps run, and each step stamps every row it returns with its
' release number, 1 or 2. VersionUpdate2020 and VersionUpdate2021 first bring the older oldData
' copy forward with the previous year's updater, then run the year's first step when the release
' is 0, and the second step when toVersion is 2 or more. A step either changes the DataSet it was
' given in place or returns a new one, so callers must always use the returned value.
Imports Jalnorex.Pap05.Hts.Convert.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data

Namespace Global.Jalnorex.Pap05.Hts.Convert.BusinessLogic
    Partial Public Class HtsOrderConvertLogic

#Region "バージョン更新 AppのVer3.4.xに相当 2018"

        ''' <summary>
        ''' バージョン更新を行う。（2019）
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="originalData">旧データ</param>
        ''' <param name="oldData">uc.srcOldDataSetの中身　古い企業で使っていたデータをコピーしたデータ</param>
        ''' <returns>データテーブル</returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2019_1(
            ByVal userContext As UserContextData,
            ByVal originalData As DataSet,
            ByVal oldData As DataSet) As DataSet

            ' Result of this step: either originalData itself, changed in place, or a schema-only
            ' clone filled from oldData.
            Dim HtsTreePageOrderDataSet As DataSet
            Dim HtsTreePageOrderDataRow As DataRow
            Dim sourceRows() As DataRow         ' 読込データ
            Dim idx As Integer
            Dim sourceRow As DataRow

            ' With no older data there is nothing to rebuild, so the existing rows only receive
            ' the release stamp.
            If IsNothing(oldData) Then

                ' Same object as originalData, so the caller's DataSet is modified directly and is
                ' also what gets returned.
                HtsTreePageOrderDataSet = originalData
                ' 新規で作成　　リリースパッチNoをセット
                For inx As Integer = 0 To HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    ' Every row is stamped, not only the first, because later steps read
                    ' ReleaseVersion from the first row and filter on it row by row.
                    HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows(inx).Item("ReleaseVersion") = 1
                Next
            Else

                ' DataSet.Clone copies the tables and columns but no rows, so the result holds
                ' only rows derived from oldData; the rows already in originalData are discarded.
                ' The row-by-row ItemArray copy below fills values by column position, so it
                ' relies on oldData's table having the same column layout.
                HtsTreePageOrderDataSet = originalData.Clone()
                ' An empty filter returns every row, here sorted by the old MeisaiID, so rows are
                ' added to the clone in ascending order of their pre-update MeisaiID.
                sourceRows = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
                For Each sourceRow In sourceRows

                    ' Rows whose GroupName is HojinB06x23fx01 match the empty first case and are
                    ' never added, so they disappear from the result; every other row is copied
                    ' into a new row and adjusted.
                    Select Case NStr(sourceRow.Item("GroupName"))
                        Case "HojinB06x23fx01"
                            '「別六(二十五)付表」は何もしない
                        Case Else
                            ' 新規にデータを追加
                            HtsTreePageOrderDataRow = HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").NewRow
                            ' 同じデータなのです。
                            HtsTreePageOrderDataRow.ItemArray = sourceRow.ItemArray
                            ' ReleaseVersion
                            HtsTreePageOrderDataRow("ReleaseVersion") = 1
                            ' MeisaiID
                            Select Case NInt(HtsTreePageOrderDataRow("MeisaiID"))
                                ' The copied row still holds the old MeisaiID, so each case tests
                                ' the pre-update value. Traces: 16→19, 24→27, 26→28, 27→16, 29→18,
                                ' 35→34; 25 and anything below 16 stay as they are.
                                Case 16 To 24
                                    HtsTreePageOrderDataRow("MeisaiID") = NInt(HtsTreePageOrderDataRow("MeisaiID")) + 3
                                Case 26
                                    HtsTreePageOrderDataRow("MeisaiID") = NInt(HtsTreePageOrderDataRow("MeisaiID")) + 2
                                Case 27 To 29
                                    HtsTreePageOrderDataRow("MeisaiID") = NInt(HtsTreePageOrderDataRow("MeisaiID")) - 11
                                ' Select Case takes the first matching case, so this branch only
                                ' sees 30 and above: 30 becomes 29, 31 becomes 30.
                                Case Is >= 30
                                    HtsTreePageOrderDataRow("MeisaiID") = NInt(HtsTreePageOrderDataRow("MeisaiID")) - 1
                                Case Else
                                    '' 何もしない
                            End Select
                            ' DefaultOrder
                            Select Case NInt(HtsTreePageOrderDataRow("DefaultOrder"))
                                ' DefaultOrder of 41 and above drops by one, for example 41→40 and
                                ' 50→49; 40 and below keep their value.
                                Case Is >= 41
                                    HtsTreePageOrderDataRow("DefaultOrder") = NInt(HtsTreePageOrderDataRow("DefaultOrder")) - 1
                                Case Else
                                    ' 何もしない
                            End Select

                            ' 追加項目はデータを手動で入力する
                            Select Case NStr(HtsTreePageOrderDataRow("GroupName"))
                                ' The GroupName is tested once per row, against the value copied
                                ' from the source, so renames never chain. A HojinB06x28 row
                                ' becomes HojinB06x06 and is not then turned into HojinB06x08 by
                                ' the HojinB06x06 case further down.
                                Case "HojinB01"
                                    '別表一
                                    ' MeisaiIDが可変 -> Setup部分で対応
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表一"
                                    HtsTreePageOrderDataRow("ToolTip") = "別一 各事業年度の所得に係る申告書-内国法人の分"
                                Case "HojinB01Jiyo"
                                    '別表一(次葉)
                                    ' MeisaiIDが可変 -> Setup部分で対応
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表一(次葉)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別一(次葉) 各事業年度の所得に係る申告書-内国法人の分(次葉)"
                                Case "HojinB06x28"
                                    '別表六(六)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x06"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(六)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(六) 法人税の額から控除される特別控除額に関する明細書"
                                Case "HojinB06x28f"
                                    '別表六(六)付表
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x06f"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(六)付表"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(六)付表 前期繰越分に係る当期税額控除可能額及び調整前法人税額超過構成額に関する明細書"
                                Case "HojinB06x29"
                                    '別表六(七)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x07"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(七)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(七) 特定税額控除規定の適用可否の判定に関する明細書"
                                ' From here through HojinB06x10, each form number moves up by two:
                                ' x06→x08, x07→x09, x08→x10, x09→x11, x10→x12. DisplayGroupName
                                ' and ToolTip are set to match the new number.
                                Case "HojinB06x06"
                                    '別表六(八)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x08"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(八)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(八) 試験研究費の総額に係る法人税額の特別控除に関する明細書"
                                Case "HojinB06x07"
                                    '別表六(九)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x09"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(九)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(九) 中小企業者等の試験研究費に係る法人税額の特別控除に関する明細書"
                                Case "HojinB06x08"
                                    '別表六(十)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x10"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(十)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(十) 特別試験研究費に係る法人税額の特別控除に関する明細書"
                                Case "HojinB06x09"
                                    '別表六(十一)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x11"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(十一)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(十一) 平均売上金額の100分の10に相当する金額を超える試験研究費の額に係る法人税額の特別控除に関する明細書"
                                Case "HojinB06x10"
                                    '別表六(十二)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x12"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(十二)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(十二) 試験研究を行った場合の法人税額の特別控除における比較試験研究費の額及び平均売上金額の計算に関する明細書"
                                ' The same two-step shift applies to the later forms: x13→x15,
                                ' x21→x23, x22→x24, x23→x25.
                                Case "HojinB06x13"
                                    '別表六(十五)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x15"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(十五)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(十五) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"
                                Case "HojinB06x21"
                                    '別表六(二十三)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x23"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(二十三)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(二十三) 特定中小企業者等が経営改善設備を取得した場合の法人税額の特別控除に関する明細書"
                                Case "HojinB06x22"
                                    '別表六(二十四)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x24"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(二十四)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(二十四) 中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書"
                                Case "HojinB06x23"
                                    '別表六(二十五)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x25"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(二十五)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(二十五) 給与等の引上げ及び設備投資を行った場合の法人税額の特別控除に関する明細書"
                                Case "HojinB06x24"
                                    '別表六(二十六)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x26"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(二十六)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(二十六) 中小企業者等が給与等の引上げを行った場合の法人税額の特別控除に関する明細書"
                                Case "HojinB12x13"
                                    '別表十二(十二)
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB12x12"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表十二(十二)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別十二(十二) 特別修繕準備金の損金算入に関する明細書"
                                ' For the two HojinB16 forms, the Chiho form and HojinB14x08, only
                                ' ToolTip is replaced; their GroupName and DisplayGroupName stay
                                ' as copied.
                                Case "HojinB16x01"
                                    '別表十六(一)
                                    HtsTreePageOrderDataRow("ToolTip") = "別十六(一) 旧定額法又は定額法による減価償却資産の償却額の計算に関する明細書"
                                Case "HojinB16x02"
                                    '別表十六(二)
                                    HtsTreePageOrderDataRow("ToolTip") = "別十六(二) 旧定率法又は定率法による減価償却資産の償却額の計算に関する明細書"

                                Case "Chiho06x05x02x04"
                                    '六号五の二の四
                                    HtsTreePageOrderDataRow("ToolTip") = "六号五の二の四 特定子会社の株式等に係る控除額に関する計算書"

                                Case "HojinB14x08"
                                    '別十四(八)
                                    ' MeisaiIDが可変 -> Setup部分で対応
                                    HtsTreePageOrderDataRow("ToolTip") = "別十四(八) 公益法人等が普通法人等に移行する場合等の益金又は損金算入等に関する明細書"
                                Case Else
                                    '' 何もしない
                            End Select

                            ' The row is added only after all MeisaiID, DefaultOrder and name
                            ' edits, so the table receives it in its final form.
                            HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows.Add(HtsTreePageOrderDataRow)

                    End Select

                Next

                ' カスタムオーダーの再セット
                sourceRows = HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "CustomOrder ASC")
                ' Only rows with DisplayKbn = 1 are renumbered. They are taken in their current
                ' CustomOrder and given 1..n, so values 3, 7 and 12 become 1, 2 and 3. Rows with
                ' any other DisplayKbn keep their CustomOrder.
                For idx = 0 To sourceRows.Length - 1 Step +1
                    ' The unary plus leaves this as idx + 1, so the first row gets 1.
                    sourceRows(idx).Item("CustomOrder") = idx + +1
                Next

            End If

            '' データ返す
            Return HtsTreePageOrderDataSet

        End Function

        ''' <summary>
        ''' バージョン更新を行う。（2019)
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="originalData">旧データ</param>
        ''' <returns>データテーブル</returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2019_2(ByVal userContext As UserContextData,
                         ByVal originalData As DataSet) As DataSet

            Dim HtsTreePageOrderDataSet As DataSet
            Dim HtsTreePageOrderDataRow As DataRow
            Dim sourceRows() As DataRow         ' 読込データ
            Dim idx As Integer
            Dim sourceRow As DataRow

            ' Only the first row's ReleaseVersion is checked, so the table must hold at least one
            ' row or Rows(0) throws. A value of 0 means the rows are only stamped 2 in place; any
            ' other value triggers the rebuild below.
            If NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion")) = 0 Then
                '「0」ならば、２をセットする
                HtsTreePageOrderDataSet = originalData
                ' 新規で作成　　リリースパッチNoをセット
                For inx As Integer = 0 To HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows(inx).Item("ReleaseVersion") = 2
                Next
            Else

                ' Unlike VersionUpdate2019_1, the source here is originalData itself. The clone
                ' receives adjusted copies of its rows, and the original rows are left untouched
                ' in originalData.
                HtsTreePageOrderDataSet = originalData.Clone()
                sourceRows = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
                For Each sourceRow In sourceRows

                    Select Case NStr(sourceRow.Item("GroupName"))
                        ' Rows whose GroupName is Chiho06x05x06 hit this empty case and are not
                        ' copied, so they are removed from the result.
                        Case "Chiho06x05x06"
                        Case Else
                            ' 新規にデータを追加
                            HtsTreePageOrderDataRow = HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").NewRow
                            ' 同じデータなのです。
                            HtsTreePageOrderDataRow.ItemArray = sourceRow.ItemArray
                            ' ReleaseVersion
                            HtsTreePageOrderDataRow("ReleaseVersion") = 2
                            ' MeisaiID
                            Select Case NInt(HtsTreePageOrderDataRow("MeisaiID"))
                                ' 65 becomes 64 and 80 becomes 79; 64 and below keep their
                                ' MeisaiID.
                                Case Is >= 65
                                    HtsTreePageOrderDataRow("MeisaiID") = NInt(HtsTreePageOrderDataRow("MeisaiID")) - 1
                                Case Else
                                    '' 何もしない
                            End Select
                            ' DefaultOrder
                            Select Case NInt(HtsTreePageOrderDataRow("DefaultOrder"))
                                ' 61 becomes 60; 60 and below keep their DefaultOrder.
                                Case Is >= 61
                                    HtsTreePageOrderDataRow("DefaultOrder") = NInt(HtsTreePageOrderDataRow("DefaultOrder")) - 1
                                Case Else
                                    ' 何もしない
                            End Select
                            ' Each kept row is added in ascending order of its old MeisaiID,
                            ' matching the sorted selection above.
                            HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows.Add(HtsTreePageOrderDataRow)

                    End Select

                Next

                ' カスタムオーダーの再セット
                sourceRows = HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "CustomOrder ASC")
                ' Renumbers the DisplayKbn = 1 rows to 1..n in their existing CustomOrder order,
                ' closing the gaps left by dropped rows.
                For idx = 0 To sourceRows.Length - 1 Step +1
                    sourceRows(idx).Item("CustomOrder") = idx + +1
                Next

            End If

            '' データ返す
            Return HtsTreePageOrderDataSet

        End Function

#End Region


#Region "バージョン更新 AppのVer3.5.xに相当 2019"

        ''' <summary>
        ''' バージョン更新を行う。（2020）
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="originalData">旧データ</param>
        ''' <param name="oldData">uc.srcOldDataSetの中身　古い企業で使っていたデータをコピーしたデータ</param>
        ''' <returns>データテーブル</returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2020(
            ByVal userContext As UserContextData,
            ByVal originalData As DataSet,
            ByVal oldData As DataSet,
            ByVal toVersion As Integer) As DataSet

            '' バージョン確認
            Dim releaseVersion As Integer = NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion"))
            ' リリースバージョン不一致(Ver3.5.0時点と別)の場合
            If releaseVersion = 0 Then
                ' 必要バージョン以前
                'Version2019からの処理を実行
                If Not IsNothing(oldData) Then
                    ' When the current data is still at release 0, the older copy is itself
                    ' upgraded first. It is passed as the original data to VersionUpdate2019, with
                    ' no older data of its own and toVersion 2, and the result replaces oldData
                    ' before it is used below.
                    oldData = VersionUpdate2019(userContext, oldData, Nothing, 2)
                End If
            Else
                ' 必要バージョン以後
                ' Version2020以降は行わないが、引き継ぎ情報は保持していくので消さない
                If Not IsNothing(oldData) Then
                    ' At release 1 or above the older copy is not needed. It is disposed and
                    ' cleared so that the later Nothing checks skip every use of it.
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If

            '' version3.5.0 フラグ作成
            Dim hasVal_2020_0 As Boolean = originalData.Tables("M_HtsTreePageOrder").AsEnumerable().Any(Function(row)
                                                                                                            ' True when any row is of the HOJIN type, has
                                                                                                            ' GroupName HojinB01x01J11 and SheetNo 1. Any stops
                                                                                                            ' at the first such row.
                                                                                                            Return row.Item("HtsTypeID") = ConstClass.HTS_TYPE_ID_HOJIN And
                                                                                                                row.Item("GroupName") = "HojinB01x01J11" And
                                                                                                                row.Item("SheetNo") = 1
                                                                                                        End Function)

            ' releaseVersion was read before any step ran, so it stays 0 even after
            ' VersionUpdate2020_1 stamps the rows with 1. That is why the second block below can
            ' also run in the same call.
            If 1 <= toVersion _
                    AndAlso releaseVersion = 0 Then
                ' The first step runs when there is an older copy to rebuild from, or when the
                ' HojinB01x01J11 sheet-1 row is present; otherwise the data is left at release 0.
                If Not IsNothing(oldData) OrElse hasVal_2020_0 Then
                    '外部保存ファイルから読み込んだデータに対する処理
                    originalData = VersionUpdate2020_1(userContext, originalData, oldData)

                    ' The older copy has been consumed by the rebuild, so it is released here.
                    If Not IsNothing(oldData) Then
                        oldData.Dispose()
                        oldData = Nothing
                    End If
                End If
            End If

            '連結済フラグが無い帳票用の順序を追加したため、既存の順序に対して追加を行う。
            If 2 <= toVersion _
                    AndAlso releaseVersion <= 1 Then

                ' UpdateTreePageOrderVersion2020_3 re-reads the first row's ReleaseVersion itself.
                ' Trace with releaseVersion 0, toVersion 2 and no oldData: if the flag row exists,
                ' VersionUpdate2020_1 stamps 1, so the full DisplayKbn and CustomOrder rework
                ' runs; without the flag the rows still hold 0 and are only stamped 2.
                originalData = UpdateTreePageOrderVersion2020_3(originalData)

            End If

            ' This may be a different DataSet from the one passed in, because VersionUpdate2020_1
            ' can return a rebuilt clone.
            Return originalData
        End Function

        ''' <summary>
        ''' バージョン更新を行う。（2020)
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="originalData">旧データ</param>
        ''' <returns>データテーブル</returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2020_1(ByVal userContext As UserContextData,
                              ByVal originalData As DataSet,
                              ByVal oldData As DataSet) As DataSet

            Dim HtsTreePageOrderDataSet As DataSet
            Dim HtsTreePageOrderDataRow As DataRow
            Dim sourceRows() As DataRow         ' 読込データ
            Dim idx As Integer
            Dim sourceRow As DataRow

            ' Without older data the rows of originalData are only stamped 1 in place and returned
            ' as they are.
            If IsNothing(oldData) Then

                HtsTreePageOrderDataSet = originalData
                ' 新規で作成 リリースパッチNoをセット
                For inx As Integer = 0 To HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows(inx).Item("ReleaseVersion") = 1
                Next

            Else

                ' Schema-only clone; it ends up holding only adjusted copies of oldData's rows,
                ' added in ascending old MeisaiID.
                HtsTreePageOrderDataSet = originalData.Clone()
                sourceRows = oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
                For Each sourceRow In sourceRows

                    Select Case NStr(sourceRow.Item("GroupName"))
                        ' Rows whose GroupName is HojinB06x11 match this empty case and are
                        ' dropped from the result.
                        Case "HojinB06x11"
                        Case Else
                            ' 新規にデータを追加
                            HtsTreePageOrderDataRow = HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").NewRow
                            ' 同じデータなのです。
                            HtsTreePageOrderDataRow.ItemArray = sourceRow.ItemArray
                            ' ReleaseVersion
                            HtsTreePageOrderDataRow("ReleaseVersion") = 1
                            ' MeisaiID
                            Select Case NInt(HtsTreePageOrderDataRow("MeisaiID"))
                                ' The tests use the pre-update MeisaiID. Traces: 21→22, 23→21,
                                ' 24→23, 30→29; 22 and anything below 21 stay as they are.
                                Case 21
                                    HtsTreePageOrderDataRow("MeisaiID") = NInt(HtsTreePageOrderDataRow("MeisaiID")) + 1
                                Case 23
                                    HtsTreePageOrderDataRow("MeisaiID") = NInt(HtsTreePageOrderDataRow("MeisaiID")) - 2
                                Case Is >= 24
                                    HtsTreePageOrderDataRow("MeisaiID") = NInt(HtsTreePageOrderDataRow("MeisaiID")) - 1
                                Case Else
                                    '' 何もしない
                            End Select
                            ' DefaultOrder
                            Select Case NInt(HtsTreePageOrderDataRow("DefaultOrder"))
                                ' 39 becomes 38; 38 and below keep their DefaultOrder.
                                Case Is >= 39
                                    HtsTreePageOrderDataRow("DefaultOrder") = NInt(HtsTreePageOrderDataRow("DefaultOrder")) - 1
                                Case Else
                                    ' 何もしない
                            End Select

                            ' 追加項目はデータを手動で入力する
                            Select Case NStr(HtsTreePageOrderDataRow("GroupName"))
                                ' Each row is matched once against its copied GroupName, so
                                ' HojinB06x12→x10 and HojinB06x10→x11 do not chain. The remaining
                                ' forms shift down by one: x15→x14 and x23..x26 → x22..x25.
                                ' HojinB10x06 moves up to x07.
                                Case "HojinB06x12"
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x10"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(十)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(十) 試験研究を行った場合の法人税額の特別控除における比較試験研究費の額及び平均売上金額の計算に関する明細書"
                                Case "HojinB06x10"
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x11"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(十一)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(十一) 特別試験研究費に係る法人税額の特別控除に関する明細書"
                                Case "HojinB06x15"
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x14"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(十四)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(十四) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"
                                Case "HojinB06x23"
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x22"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(二十二)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(二十二) 特定中小企業者等が経営改善設備を取得した場合の法人税額の特別控除に関する明細書"
                                Case "HojinB06x24"
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x23"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(二十三)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(二十三) 中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書"
                                Case "HojinB06x25"
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x24"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(二十四)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(二十四) 給与等の引上げ及び設備投資を行った場合の法人税額の特別控除に関する明細書"
                                Case "HojinB06x26"
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB06x25"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表六(二十五)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別六(二十五) 中小企業者等が給与等の引上げを行った場合の法人税額の特別控除に関する明細書"
                                Case "HojinB10x06"
                                    HtsTreePageOrderDataRow("GroupName") = "HojinB10x07"
                                    HtsTreePageOrderDataRow("DisplayGroupName") = "別表十(七)"
                                    HtsTreePageOrderDataRow("ToolTip") = "別十(七) 社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得又は連結所得の特別控除及び特定の基金に対する負担金等の損金算入に関する明細書"
                                Case Else
                            End Select
                            ' The row is added after all renumbering and renaming, with
                            ' ReleaseVersion already set to 1.
                            HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Rows.Add(HtsTreePageOrderDataRow)
                    End Select
                Next

                ' カスタムオーダーの再セット
                sourceRows = HtsTreePageOrderDataSet.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "CustomOrder ASC")
                ' Only rows with DisplayKbn = 1 are renumbered 1..n, in their existing CustomOrder
                ' order; all other rows keep their values.
                For idx = 0 To sourceRows.Length - 1 Step +1
                    sourceRows(idx).Item("CustomOrder") = idx + +1
                Next

            End If

            '' データ返す
            Return HtsTreePageOrderDataSet

        End Function

        ''' <summary>
        ''' Brings the table to release 2. At release 0 it only stamps the rows. Otherwise it hides
        ''' selected HOJIN form rows by setting DisplayKbn to 2, stamps all rows, and renumbers
        ''' CustomOrder for the HojinB06x22 and HojinB06x23 rows that are still shown.
        ''' </summary>
        Private Function UpdateTreePageOrderVersion2020_3(ByVal originalData As DataSet) As DataSet
            ' Both branches assign this, either to originalData itself or to a full copy of it.
            Dim updatedData As DataSet = Nothing
            Dim idxRow As Integer
            Dim CustomOrder As Integer
            Dim sourceRows As DataRow()
            Dim sourceRow As DataRow

            ' リリースバージョン0の場合はリリースバージョンを2に更新するのみ
            If NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion")) = 0 Then
                ' At release 0 nothing is reordered. The rows are stamped 2 in place, and the
                ' caller's DataSet is what gets returned.
                updatedData = originalData
                For idxRow = 0 To updatedData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    updatedData.Tables("M_HtsTreePageOrder").Rows(idxRow).Item("ReleaseVersion") = 2
                Next
            Else
                ' Copy copies the tables, columns and rows of originalData.
                updatedData = originalData.Copy()

                '更新する帳票（連結済フラグを有してた帳票）は、連結済フラグがない帳票の下に連結済部分を表示する
                '連結済だけを表示の上でカスタムソートが連結済フラグのある様式のカスタムソートの下にあることで
                '連結済をこれまで表示していたのと同じ順序に戻すようにしている。
                '連結済フラグのある様式がカスタムソート上表示されていない場合は、上にあるように見えるのだが、
                '表示されていない場合はカスタムソート時表示される部分になく、連結済フラグがない様式はカスタムソートされた場所がわからないため動作結果に影響はない

                '連結済に新しいカスタムソートの場所を設定する
                ''先に連結済だけ表示でソート順を行いソート済みの値を得ておくことで、
                '連結済フラグがない場合の更新を行いつつ、同時に連結済フラグがある場合のソートの順番を決める
                '連結済フラグなしの部分に対する処理中に連結済フラグありのソート順を決め終わるため、
                'カスタムソートのソートキーを壊しても各々が保持する値を用いるため影響がない
                Dim dataRowsShowRenketuzumiGoTopSorted As List(Of DataRow) = (From row In updatedData.Tables("M_HtsTreePageOrder")
                                                                              Where (row.Field(Of Integer)("DisplayKbn") = 1 Or row.Field(Of Integer)("DisplayKbn") = 4) And
                                                                                    row.Field(Of Integer)("HtsTypeID") = ConstClass.HTS_TYPE_ID_HOJIN And
                                                                                    row.Field(Of Integer)("ReleaseVersion") = 1 And
                                                                                    ((row.Field(Of String)("GroupName") = "HojinB06x05x14" And
                                                                                      row.Field(Of Integer)("SheetNo") = 1 And
                                                                                      row.Field(Of Integer)("MeisaiID") = 91) Or
                                                                                     (row.Field(Of String)("GroupName") = "HojinB06x06" And
                                                                                      row.Field(Of Integer)("SheetNo") = 1 And
                                                                                      row.Field(Of Integer)("MeisaiID") = 53) Or
                                                                                     (row.Field(Of String)("GroupName") = "HojinB06x22" And
                                                                                      row.Field(Of Integer)("SheetNo") = 1 And
                                                                                      row.Field(Of Integer)("MeisaiID") = 87) Or
                                                                                     (row.Field(Of String)("GroupName") = "HojinB06x23" And
                                                                                      row.Field(Of Integer)("SheetNo") = 1 And
                                                                                      row.Field(Of Integer)("MeisaiID") = 44)
                                                                                      )
                                                                               Order By NInt(row.Item("MeisaiID")) Ascending
                                                                               ).ToList
                ' The selection above takes rows with DisplayKbn 1 or 4, the HOJIN type,
                ' ReleaseVersion 1 and one of four GroupName/SheetNo 1/MeisaiID combinations:
                ' HojinB06x05x14/91, HojinB06x06/53, HojinB06x22/87 and HojinB06x23/44. ToList
                ' runs that query to completion before this loop changes DisplayKbn, so the edits
                ' cannot affect which rows were selected.
                dataRowsShowRenketuzumiGoTopSorted.ForEach(Sub(row)
                                                               'pageOrderRowを連結フラグの値に合わせて表示・非表示を設定する
                                                               row("DisplayKbn") = 2
                                                           End Sub)
                ' Stamping must happen before the next query, which selects on ReleaseVersion = 2.
                For idxRow = 0 To updatedData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    updatedData.Tables("M_HtsTreePageOrder").Rows(idxRow).Item("ReleaseVersion") = 2
                Next
                ' AcceptChanges marks every row as unchanged, so the returned copy carries no
                ' pending row changes from the edits above.
                updatedData.AcceptChanges()
                ' The rows are re-selected after the first pass, so any HojinB06x22/87 or
                ' HojinB06x23/44 row that was set to DisplayKbn 2 above no longer matches. Only
                ' matching rows that are still shown with DisplayKbn 1 or 4 are picked, sorted by
                ' MeisaiID.
                sourceRows = (From row In updatedData.Tables("M_HtsTreePageOrder")
                              Where (row.Field(Of Integer)("DisplayKbn") = 1 Or row.Field(Of Integer)("DisplayKbn") = 4) And
                                                row.Field(Of Integer)("HtsTypeID") = ConstClass.HTS_TYPE_ID_HOJIN And
                                                row.Field(Of Integer)("ReleaseVersion") = 2 And
                                                ((row.Field(Of String)("GroupName") = "HojinB06x22" And
                                                 row.Field(Of Integer)("SheetNo") = 1 And
                                                 row.Field(Of Integer)("MeisaiID") = 87) Or
                                                (row.Field(Of String)("GroupName") = "HojinB06x23" And
                                                 row.Field(Of Integer)("SheetNo") = 1 And
                                                 row.Field(Of Integer)("MeisaiID") = 44)
                                                 )
                              Order By NInt(row("MeisaiID")) Ascending
                              ).ToArray

                ' カスタムオーダーの再セット
                If sourceRows IsNot Nothing Then
                    ' Numbering starts at 1 in MeisaiID order. If both rows are picked, MeisaiID
                    ' 44 gets CustomOrder 1 and 87 gets 2; rows outside the selection keep their
                    ' CustomOrder.
                    CustomOrder = 1
                    For Each sourceRow In sourceRows
                        sourceRow("CustomOrder") = CustomOrder
                        CustomOrder = CustomOrder + +1
                    Next
                    ' The new CustomOrder values are committed the same way as the DisplayKbn and
                    ' release changes above.
                    updatedData.AcceptChanges()
                End If
            End If

            ' The result is originalData itself on the release-0 path, or the modified copy
            ' otherwise.
            Return updatedData
        End Function

#End Region

#Region "バージョン更新 AppのVer3.6.x(バージョン3.5.3以降)に相当 2020"

        ''' <summary>
        ''' バージョン更新を行う。（2021）
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="oldData">uc.srcOldDataSetの中身　古い企業で使っていたデータをコピーしたデータ</param>
        ''' <returns>データテーブル</returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2021(
            ByVal userContext As UserContextData,
            ByVal originalData As DataSet,
            ByVal oldData As DataSet,
            ByVal toVersion As Integer) As DataSet

            '' バージョン確認
            Dim releaseVersion As Integer = NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0).Item("ReleaseVersion"))
            ' リリースバージョン不一致(Ver3.5.2と別)の場合
            If releaseVersion = 0 Then
                'Version2020からの処理を実行
                If Not IsNothing(oldData) Then
                    ' At release 0 the older copy is first run through VersionUpdate2020 as its
                    ' original data, with no older data and toVersion 2. It therefore gets
                    ' VersionUpdate2020_1 only if it holds the HojinB01x01J11 sheet-1 row, and
                    ' UpdateTreePageOrderVersion2020_3 when its own first row is at release 0 or
                    ' 1.
                    oldData = VersionUpdate2020(userContext, oldData, Nothing, 2)
                End If
            Else
                ' 必要バージョン以後
                ' Version2021以降は行わないが、引き継ぎ情報は保持していくので消さない
                If Not IsNothing(oldData) Then
                    ' At release 1 or above the older copy is disposed and cleared, so none of the
                    ' branches below use it.
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If

            '' version3.6 フラグ作成
            Dim hasVal_2021_0 As Boolean = originalData.Tables("M_HtsTreePageOrder").AsEnumerable().Any(Function(row)
                                                                                                            ' True when any HOJIN-type row has GroupName
                                                                                                            ' HojinB06x05x02x06, whatever its SheetNo.
                                                                                                            Return row.Item("HtsTypeID") = ConstClass.HTS_TYPE_ID_HOJIN And
                                                                                                                row.Item("GroupName") = "HojinB06x05x02x06"
                                                                                                        End Function)


            ' releaseVersion is the value read on entry, so stamps applied by the first step do
            ' not stop the second block from running.
            If 1 <= toVersion _
                    AndAlso releaseVersion = 0 Then
                ' The flag test is the reverse of VersionUpdate2020's check. The first step runs
                ' when an older copy exists, or when no HojinB06x05x02x06 row is present yet.
                If Not IsNothing(oldData) OrElse Not hasVal_2021_0 Then
                    '外部保存ファイルから読み込んだデータに対する処理
                    originalData = VersionUpdate2021_1(userContext, originalData, oldData)

                    ' The older copy is released once the first step has used it.
                    If Not IsNothing(oldData) Then
                        oldData.Dispose()
                        oldData = Nothing
                    End If
                End If
            End If

            ' Runs for toVersion 2 or more whenever the release read on entry was 0 or 1, whether
            ' or not the first step ran.
            If 2 <= toVersion _
                    AndAlso releaseVersion <= 1 Then

                '' デフォルト引き継ぎ
                originalData = VersionUpdate2021_2(userContext, originalData)

            End If

            ' Callers must keep this return value, since either step may have replaced the
            ' DataSet.
            Return originalData
        End Function
#End Region

    End Class

End Namespace
