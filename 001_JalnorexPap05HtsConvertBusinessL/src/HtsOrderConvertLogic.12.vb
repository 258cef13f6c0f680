' Upgrades the stored tree-page order rows (table M_HtsTreePageOrder) of one JimushoID when its
' Hts data moves to a new yearly version. Each HtsOrderConvertYYYY method reads the current
' version's rows and, when present, the previous version's rows. It looks up the Revision recorded
' for the current data version and turns it into a small step value. It then hands everything to
' the matching VersionUpdateYYYY function, deletes the version's rows and inserts the result, all
' on the caller's connection and transaction. VersionUpdate2011, VersionUpdate2012 and
' VersionUpdate2012_1 rework the rows: they shift MeisaiID and DefaultOrder to free a slot, rename
' groups, add one new row and push visible rows down in CustomOrder to make room for it.
Imports Jalnorex.Pap05.Hts.Convert.BusinessLogic
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Global.Jalnorex.Pap05.Hts.Convert.BusinessLogic
    Partial Public Class HtsOrderConvertLogic

        ''' <summary>
        ''' HtsOrder2021バージョンアップ時処理
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <remarks></remarks>
        Sub HtsOrderConvert2021(ByVal userContext As UserContextData, _
                                            ByVal con As SqlConnection, _
                                            ByVal trans As SqlTransaction _
                                            )

            'コンバートDac
            Dim dac As New HtsConvertDac

            'カウンタ
            Dim Count As Integer = 0

            'バージョンアップ対象データを取得する
            Dim originalData As DataSet = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

            ' Everything below, including the delete and insert, runs only when the fetch returns
            ' a DataSet. If it returns Nothing, the stored rows are left untouched.
            If IsNothing(originalData) = False Then
                '前年度データを取得する
                Dim oldData As DataSet

                'データが存在するか判定する
                If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                    ' The previous year's rows are those stored under SubSystemVersion - 1. They
                    ' are read only when the existence check passes; otherwise Nothing is passed
                    ' to VersionUpdate2021, so that function has to accept a missing old set.
                    oldData = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
                Else
                    oldData = Nothing
                End If

                'バージョン判断
                Dim oldRevision As String
                ' The version history is read through its own access object with no connection or
                ' transaction argument, so it is not part of the caller's transaction.
                Dim bDac As New VersionControlDac
                Dim bDs As DataSet = bDac.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")
                ' Select returns every history row whose DataVersion equals the current
                ' SubSystemVersion, and the first one supplies Revision. If no row matches,
                ' indexing the empty array throws before anything is deleted.
                oldRevision = NStr(bDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
                ' Revisions are compared as strings. For example, "33.0.4" falls in the first
                ' range and gives 1, "33.1.0" or "33.2.0" gives 2, and anything below "33.0.0"
                ' leaves Count at 0. The value is passed to VersionUpdate2021 as its fourth
                ' argument.
                If "33.0.0" <= oldRevision AndAlso oldRevision < "33.1.0" Then
                    Count = 1
                ElseIf "33.1.0" <= oldRevision Then
                    Count = 2
                End If

                '2021バージョンアップ処理に飛ぶ
                Dim updateData As DataSet = VersionUpdate2021(userContext, originalData, oldData, Count)

                'データを保存する
                '一カットデータ削除
                dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

                'データ登録
                dac.InsertHtsTreePageOrder(updateData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                ' The delete above runs before the insert, so the version's rows are replaced
                ' whole instead of merged. Both calls use the caller's connection and transaction,
                ' which leaves commit or rollback to the caller.
                dac = Nothing

                'データを開放する
                If IsNothing(originalData) = False Then
                    ' Each of the three DataSets is disposed separately after the insert, because
                    ' the insert still reads updateData.
                    originalData.Dispose()
                    originalData = Nothing
                End If

                If IsNothing(oldData) = False Then
                    oldData.Dispose()
                    oldData = Nothing
                End If

                If IsNothing(updateData) = False Then
                    updateData.Dispose()
                    updateData = Nothing
                End If

            End If

        End Sub

        ''' <summary>
        ''' HtsOrder2022バージョンアップ時処理
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <remarks></remarks>
        Sub HtsOrderConvert2022(ByVal userContext As UserContextData, _
                                            ByVal con As SqlConnection, _
                                            ByVal trans As SqlTransaction _
                                            )

            'コンバートDac
            Dim dac As New HtsConvertDac

            'カウンタ
            Dim Count As Integer = 0

            'バージョンアップ対象データを取得する
            Dim originalData As DataSet = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

            ' As in the 2021 conversion, no delete or insert happens when the current version's
            ' rows come back as Nothing.
            If IsNothing(originalData) = False Then
                '前年度データを取得する
                Dim oldData As DataSet

                'データが存在するか判定する
                If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                    ' The old set comes from SubSystemVersion - 1 and is Nothing when the
                    ' existence check fails; VersionUpdate2022 receives it either way.
                    oldData = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
                Else
                    oldData = Nothing
                End If

                'バージョン判断
                Dim oldRevision As String
                Dim bDac As New VersionControlDac
                Dim bDs As DataSet = bDac.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")
                ' Takes Revision from the first history row whose DataVersion matches the current
                ' version. An empty match throws before the stored rows are touched.
                oldRevision = NStr(bDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
                ' This uses the same string comparison as 2021, shifted to the 34 series. For
                ' example, "34.0.9" gives 1, "34.1.0" gives 2, and "33.9.9" gives 0.
                If "34.0.0" <= oldRevision AndAlso oldRevision < "34.1.0" Then
                    Count = 1
                ElseIf "34.1.0" <= oldRevision Then
                    Count = 2
                End If

                '2022バージョンアップ処理に飛ぶ
                Dim updateData As DataSet = VersionUpdate2022(userContext, originalData, oldData, Count)

                'データを保存する
                '一カットデータ削除
                dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

                'データ登録
                dac.InsertHtsTreePageOrder(updateData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                ' The rows for this version were deleted and reinserted just above inside the
                ' caller's transaction. Only local references are released from here on.
                dac = Nothing

                'データを開放する
                If IsNothing(originalData) = False Then
                    originalData.Dispose()
                    originalData = Nothing
                End If

                ' oldData may still be Nothing when the previous version had no rows, hence the
                ' check before Dispose.
                If IsNothing(oldData) = False Then
                    oldData.Dispose()
                    oldData = Nothing
                End If

                If IsNothing(updateData) = False Then
                    updateData.Dispose()
                    updateData = Nothing
                End If

            End If

        End Sub

        ''' <summary>
        ''' HtsOrder2023バージョンアップ時処理
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <remarks></remarks>
        Sub HtsOrderConvert2023(ByVal userContext As UserContextData, _
                                            ByVal con As SqlConnection, _
                                            ByVal trans As SqlTransaction _
                                            )

            'コンバートDac
            Dim dac As New HtsConvertDac

            'カウンタ
            Dim Count As Integer = 0

            'バージョンアップ対象データを取得する
            Dim originalData As DataSet = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

            ' Without current rows, the 2023 conversion does nothing at all.
            If IsNothing(originalData) = False Then
                '前年度データを取得する
                Dim oldData As DataSet

                'データが存在するか判定する
                If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                    ' The previous version's rows are optional input for VersionUpdate2023 and
                    ' stay Nothing when absent.
                    oldData = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
                Else
                    oldData = Nothing
                End If

                'バージョン判断
                Dim oldRevision As String
                Dim bDac As New VersionControlDac
                Dim bDs As DataSet = bDac.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")
                ' Revision comes from the first history row for the current DataVersion. A missing
                ' row raises an exception before the delete.
                oldRevision = NStr(bDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
                ' Unlike 2021 and 2022, the 2023 check has only two outcomes: any Revision at or
                ' above "35.0.0" (string order) gives 1, and everything lower keeps 0.
                If "35.0.0" <= oldRevision Then
                    Count = 1
                End If

                '2023バージョンアップ処理に飛ぶ
                Dim updateData As DataSet = VersionUpdate2023(userContext, originalData, oldData, Count)

                'データを保存する
                '一カットデータ削除
                dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

                'データ登録
                dac.InsertHtsTreePageOrder(updateData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                ' The delete-then-insert above replaces all of this version's rows within the
                ' caller's transaction.
                dac = Nothing

                'データを開放する
                If IsNothing(originalData) = False Then
                    originalData.Dispose()
                    originalData = Nothing
                End If

                If IsNothing(oldData) = False Then
                    oldData.Dispose()
                    oldData = Nothing
                End If

                If IsNothing(updateData) = False Then
                    updateData.Dispose()
                    updateData = Nothing
                End If

            End If

        End Sub

        ''' <summary>
        ''' HtsOrder2024バージョンアップ時処理
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <remarks></remarks>
        Sub HtsOrderConvert2024(ByVal userContext As UserContextData, _
                                            ByVal con As SqlConnection, _
                                            ByVal trans As SqlTransaction _
                                            )

            'コンバートDac
            Dim dac As New HtsConvertDac

            'カウンタ
            Dim Count As Integer = 0

            'バージョンアップ対象データを取得する
            Dim originalData As DataSet = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

            If IsNothing(originalData) = False Then
                '前年度データを取得する
                Dim oldData As DataSet

                'データが存在するか判定する
                If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                    ' The previous data version is SubSystemVersion - 1. VersionUpdate2024
                    ' receives Nothing when that version has no rows.
                    oldData = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
                Else
                    oldData = Nothing
                End If

                'バージョン判断
                Dim oldRevision As String
                Dim bDac As New VersionControlDac
                Dim bDs As DataSet = bDac.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")
                ' The first matching history row supplies Revision, and an empty match throws
                ' before any rows are changed.
                oldRevision = NStr(bDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
                ' This follows the three-way pattern again for the 36 series. For example,
                ' "36.0.2" gives 1, "36.1.0" gives 2, and "35.5.0" gives 0.
                If "36.0.0" <= oldRevision AndAlso oldRevision < "36.1.0" Then
                    Count = 1
                ElseIf "36.1.0" <= oldRevision Then
                    Count = 2
                End If

                '2024バージョンアップ処理に飛ぶ
                Dim updateData As DataSet = VersionUpdate2024(userContext, originalData, oldData, Count)

                'データを保存する
                '一カットデータ削除
                dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

                'データ登録
                dac.InsertHtsTreePageOrder(updateData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                ' The delete and insert for this version are done; what follows only disposes the
                ' local DataSets.
                dac = Nothing

                'データを開放する
                If IsNothing(originalData) = False Then
                    originalData.Dispose()
                    originalData = Nothing
                End If

                If IsNothing(oldData) = False Then
                    oldData.Dispose()
                    oldData = Nothing
                End If

                If IsNothing(updateData) = False Then
                    updateData.Dispose()
                    updateData = Nothing
                End If

            End If

        End Sub

        ''' <summary>
        ''' HtsOrder2025バージョンアップ時処理
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <remarks></remarks>
        Sub HtsOrderConvert2025(ByVal userContext As UserContextData, _
                                            ByVal con As SqlConnection, _
                                            ByVal trans As SqlTransaction _
                                            )

            'コンバートDac
            Dim dac As New HtsConvertDac

            'カウンタ
            Dim Count As Integer = 0

            'バージョンアップ対象データを取得する
            Dim originalData As DataSet = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

            ' The 2025 conversion is skipped entirely when no current rows are returned.
            If IsNothing(originalData) = False Then
                '前年度データを取得する
                Dim oldData As DataSet

                'データが存在するか判定する
                If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                    oldData = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
                Else
                    oldData = Nothing
                End If

                'バージョン判断
                Dim oldRevision As String
                Dim bDac As New VersionControlDac
                Dim bDs As DataSet = bDac.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")
                ' The first history row whose DataVersion matches supplies Revision; no match
                ' raises an exception before the delete.
                oldRevision = NStr(bDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
                ' This is a two-way check like 2023: a Revision at or above "37.0.0" (string
                ' order) gives 1, and anything lower leaves 0.
                If "37.0.0" <= oldRevision Then
                    Count = 1
                End If

                '2025バージョンアップ処理に飛ぶ
                Dim updateData As DataSet = VersionUpdate2025(userContext, originalData, oldData, Count)

                'データを保存する
                '一カットデータ削除
                dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

                'データ登録
                dac.InsertHtsTreePageOrder(updateData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                ' The rows were replaced whole by the delete and insert above, on the caller's
                ' connection and transaction.
                dac = Nothing

                'データを開放する
                If IsNothing(originalData) = False Then
                    originalData.Dispose()
                    originalData = Nothing
                End If

                If IsNothing(oldData) = False Then
                    oldData.Dispose()
                    oldData = Nothing
                End If

                If IsNothing(updateData) = False Then
                    updateData.Dispose()
                    updateData = Nothing
                End If

            End If

        End Sub

        ''' <summary>
        ''' 2011バージョンアップ処理（メイン処理）
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="originalData"></param>
        ''' <param name="oldData">前年度KeepTreePageOrderデータ</param>
        ''' <param name="ToVersion">対象バージョン</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2011(ByVal userContext As UserContextData, _
                                           ByVal originalData As System.Data.DataSet, _
                                           ByVal oldData As System.Data.DataSet, _
                                           ByVal ToVersion As Integer _
                                           ) As DataSet

            ' is16Display and order16 hold the DisplayKbn and CustomOrder of the HojinB06x08 row
            ' met in the loop. They decide where the new HojinB06x26 row is placed.
            Dim is16Display As Boolean = False
            Dim order16 As Integer = 0
            ' customOrder ends up holding the CustomOrder given to the new row, which is the
            ' threshold for pushing other visible rows down.
            Dim customOrder As Integer = 0

            ' Conversion happens only when the table has rows and its first row has ReleaseVersion
            ' 2. An empty table or any other release is returned as the same DataSet instance,
            ' unchanged.
            If originalData.Tables("M_HtsTreePageOrder").Rows.Count > 0 AndAlso _
                       NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 2 Then
                'R02ITに分岐

                Dim returnData As DataSet = originalData.Clone
                ' Clone above copies only the schema, so returnData starts empty and receives a
                ' converted copy of each row.
                Dim newRow As System.Data.DataRow

                Dim rowList() As System.Data.DataRow
                ' An empty filter with the sort "MeisaiID ASC" returns every row ordered by
                ' MeisaiID, so rows are copied in that order.
                rowList = originalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")

                For Each rowItem As System.Data.DataRow In rowList

                    ' The copy is built on returnData's table, and ItemArray copies all column
                    ' values from the source row.
                    newRow = returnData.Tables("M_HtsTreePageOrder").NewRow

                    'データを写す
                    newRow.ItemArray = rowItem.ItemArray

                    'リリースバージョンは現行バージョンにする
                    newRow.Item("ReleaseVersion") = 3

                    '新規行
                    '【その１】明細ID≧17を１つ足す。
                    If NInt(newRow.Item("MeisaiID")) >= 17 Then
                        ' MeisaiID 17 and above moves up by one to free 17 for the row added after
                        ' the loop. For example, 17 becomes 18 and 20 becomes 21, while 16 is
                        ' unchanged.
                        newRow.Item("MeisaiID") = NInt(newRow.Item("MeisaiID")) + 1
                    End If
                    '【その２】デフォルト順序≧33を１つ足す。
                    If NInt(newRow.Item("DefaultOrder")) >= 33 Then
                        ' DefaultOrder 33 and above moves up by one in the same way, leaving 33
                        ' free for the new row.
                        newRow.Item("DefaultOrder") = NInt(newRow.Item("DefaultOrder")) + 1
                    End If

                    '名称変更
                    '別六(一) 所得税額の控除に関する明細書
                    '別六(十一)  中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書
                    '別六(十四)事業基盤強化設備等を取得した場合等の法人税額の特別控除に関する明細書
                    '別六(二十一) 情報基盤強化設備等を取得した場合の法人税額の特別控除額に関する明細書
                    '別六(二十四) 法人税の額から控除される特別控除額に関する明細書
                    Select Case NStr(newRow.Item("GroupName"))
                        ' Only the ToolTip changes for this group; its name and order stay as they
                        ' are.
                        Case "HojinB06x01"
                            newRow.Item("ToolTip") = "別六(一) 所得税額の控除に関する明細書"

                        ' This row is copied unchanged, and its display state is only recorded. If
                        ' several rows carried this group, the last one in MeisaiID order would
                        ' win.
                        Case "HojinB06x08"
                            'グループが分かり次第移動させるので値だけ覚える
                            is16Display = NBool(newRow.Item("DisplayKbn"))
                            order16 = NInt(newRow.Item("CustomOrder"))

                        ' Renamed groups take a higher form number, and DisplayGroupName keeps the
                        ' former number in brackets.
                        Case "HojinB06x11"
                            newRow.Item("GroupName") = "HojinB06x12"
                            newRow.Item("DisplayGroupName") = "別表六(十二)【旧別表六(十一)】"
                            newRow.Item("ToolTip") = _
                                        "別六(十二) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"

                        Case "HojinB06x14"
                            newRow.Item("GroupName") = "HojinB06x15"
                            newRow.Item("DisplayGroupName") = "別表六(十五)【旧別表六(十四)】"
                            newRow.Item("ToolTip") = _
                                        "別六(十五) 事業基盤強化設備等を取得した場合等の法人税額の特別控除に関する明細書"

                        Case "HojinB06x21"
                            newRow.Item("GroupName") = "HojinB06x22"
                            newRow.Item("DisplayGroupName") = "別表六(二十二)【旧別表六(二十一)】"
                            newRow.Item("ToolTip") = _
                                        "別六(二十二) 情報基盤強化設備等を取得した場合の法人税額の特別控除額に関する明細書"

                        Case "HojinB06x24"
                            newRow.Item("GroupName") = "HojinB06x27"
                            newRow.Item("DisplayGroupName") = "別表六(二十七)【旧別表六(二十四)】"
                            newRow.Item("ToolTip") = _
                                        "別六(二十七) 法人税の額から控除される特別控除額に関する明細書"

                    End Select

                    ' Each converted row goes into returnData; originalData's rows themselves are
                    ' not modified.
                    returnData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                Next

                '新規行
                newRow = returnData.Tables("M_HtsTreePageOrder").NewRow
                ' The new row fills the slots freed above: MeisaiID 17 and DefaultOrder 33, with
                ' ReleaseVersion 3 like the converted rows. Columns not set here keep their
                ' defaults.
                newRow.Item("JimushoID") = userContext.JimushoID
                newRow.Item("MeisaiID") = 17
                newRow.Item("ReleaseVersion") = 3
                newRow.Item("DefaultOrder") = 33
                '【その１】この行を表示するものとした場合の調整順序の値
                '　　　　　　・表示する行の調整順序の最大値に＋１する。ただし他に表示行が無い場合は１。
                If is16Display = False Then
                    '調整順序の表示する行が無い場合
                    newRow.Item("CustomOrder") = 1
                Else
                    '調整順序の表示する行が有る場合（16をその最大行からひとつ下に移す。17は18の上に入れる。）
                    newRow.Item("CustomOrder") = order16 + 1
                End If
                ' If the HojinB06x08 row was hidden, the new row takes CustomOrder 1. Otherwise it
                ' takes the next position after that row; for example, order16 = 5 gives 6.
                customOrder = NInt(newRow.Item("CustomOrder"))
                '【その２】この行の表示区分をtrueとする。
                newRow.Item("DisplayKbn") = True
                ' The new row is always set to be displayed, whatever the state of HojinB06x08.
                newRow.Item("GroupName") = "HojinB06x26"
                newRow.Item("DisplayGroupName") = "別表六(二十六)"
                newRow.Item("ToolTip") = "別六(二十六) 雇用者の数が増加した場合の法人税額の特別控除に関する明細書"
                returnData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                Dim rowPrevList() As System.Data.DataRow
                ' Every displayed row other than the new one with CustomOrder at or above the new
                ' row's value moves down one. For example, with customOrder 6, rows at 6 and 7
                ' become 7 and 8, leaving 6 to HojinB06x26. Hidden rows keep their values.
                rowPrevList = returnData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x26')", customOrder))

                Dim rowPrevItem As System.Data.DataRow

                For Each rowPrevItem In rowPrevList

                    rowPrevItem.Item("CustomOrder") = NInt(rowPrevItem.Item("CustomOrder")) + 1

                Next

                ' The new DataSet is returned and originalData is left as read, so the caller can
                ' still dispose it separately.
                Return returnData

            Else

                Return originalData

            End If

        End Function


        ''' <summary>
        ''' 2012バージョンアップ処理（メイン処理）
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="originalData"></param>
        ''' <param name="oldData">前年度TreePageOrderデータ</param>
        ''' <param name="ToVersion">対象バージョン</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2012(ByVal userContext As UserContextData, _
                                           ByVal originalData As System.Data.DataSet, _
                                           ByVal oldData As System.Data.DataSet, _
                                           ByVal ToVersion As Integer _
                                           ) As DataSet

            ' The set returned by CheckVer24_0Den replaces originalData before its first row is
            ' read.
            originalData = CheckVer24_0Den(originalData)
            ' The first row's ReleaseVersion decides which steps run. The table needs at least one
            ' row, or Rows(0) throws.
            Dim TreeOrderReleaseVer As Integer = NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))

            '元データが二次CT用の場合
            If TreeOrderReleaseVer = 0 Then
                ' When the current rows are at release 0, the old year's rows are first passed
                ' through VersionUpdate2011. That function converts them only if their first row
                ' has ReleaseVersion 2, and otherwise returns them unchanged.
                If IsNothing(oldData) = False Then
                    oldData = VersionUpdate2011(userContext, oldData, Nothing, 3)
                End If
            Else
                ' At any other release, the old year's rows are not needed and are disposed at
                ' once, so step 1 can only take its branch without old data.
                If IsNothing(oldData) = False Then
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If

            ' Step 1 needs ToVersion of at least 1 and release 0. It then runs when old rows
            ' exist, or when no FukkoHojinB01 row is present.
            If 1 <= ToVersion AndAlso TreeOrderReleaseVer = 0 Then
                '0件の場合もあるので、旧バージョンがない場合は、Order用データから取得
                If IsNothing(oldData) = False OrElse originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'FukkoHojinB01'").Length = 0 Then
                    ' The result of step 1 becomes originalData, and the old rows are released
                    ' once step 1 has used them.
                    originalData = VersionUpdate2012_1(userContext, originalData, oldData)

                    If IsNothing(oldData) = False Then
                        oldData.Dispose()
                        oldData = Nothing
                    End If
                End If
            End If

            ' TreeOrderReleaseVer was read before step 1 changed any rows, so a set at release 0
            ' with ToVersion 2 runs both step 1 and step 2. A set at release 1 runs only step 2.
            If 2 <= ToVersion AndAlso TreeOrderReleaseVer <= 1 Then
                originalData = VersionUpdate2012_2(userContext, originalData)
            End If

            ' Depending on which steps ran, the result is either a new DataSet or the one passed
            ' in.
            Return originalData

        End Function

        ''' <summary>
        ''' 2012ETAX対応（法人税）　１．CT　～３．CT
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="OriginalData"></param>
        ''' <param name="OldData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function VersionUpdate2012_1(ByVal UserContext As UserContextData, _
                                        ByVal OriginalData As System.Data.DataSet, _
                                        ByVal OldData As System.Data.DataSet _
                                        ) As DataSet

            ' OldCAdded and OldPrevOrder record the display state of the old MeisaiID 16 row,
            ' which is dropped. prevCAdded and prevCustomOrder record the HojinB07x02 row that the
            ' new row is placed after.
            Dim OldCAdded As Boolean = False
            Dim OldPrevOrder As Integer = 0
            Dim prevCAdded As Boolean = False
            Dim prevCustomOrder As Integer = 0
            Dim CustomOrder As Integer = 0

            ' Without old rows, every current row is marked ReleaseVersion 1 in place and the same
            ' DataSet is returned, since no row has to be added.
            If IsNothing(OldData) Then
                For i As Integer = 0 To OriginalData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                    OriginalData.Tables("M_HtsTreePageOrder").Rows(i).Item("ReleaseVersion") = 1
                Next
                '新システムは既に追加済み
                Return OriginalData
            End If

            ' The result is built from OldData's rows into an empty copy of OriginalData's schema,
            ' so OriginalData's own rows do not reach the result in this path.
            Dim returnData As DataSet = OriginalData.Clone
            Dim newRow As System.Data.DataRow

            ' Takes the first old row with MeisaiID 16; if there is none, indexing the empty
            ' result throws.
            Dim dRow As System.Data.DataRow = OldData.Tables("M_HtsTreePageOrder").Select("MeisaiID = 16")(0)
            OldCAdded = NBool(dRow("DisplayKbn"))
            OldPrevOrder = NInt(dRow("CustomOrder"))

            Dim rowPrevList() As System.Data.DataRow

            ' The rows after a displayed row 16 move up one to close the gap it leaves. For
            ' example, with OldPrevOrder 4, rows at 5 and 6 become 4 and 5. This filter has no
            ' DisplayKbn condition and changes OldData in place.
            If OldCAdded = True Then
                rowPrevList = OldData.Tables("M_HtsTreePageOrder").Select(String.Format("CustomOrder > {0}", OldPrevOrder))

                Dim rowPrevItem As System.Data.DataRow
                For Each rowPrevItem In rowPrevList
                    rowPrevItem.Item("CustomOrder") = NInt(rowPrevItem.Item("CustomOrder")) - 1
                Next
            End If

            Dim rowList() As System.Data.DataRow
            ' Old rows are read in MeisaiID order, and only their values are copied into
            ' returnData.
            rowList = OldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")

            For Each rowItem As System.Data.DataRow In rowList
                ' Row 16 is dropped; every other old row is copied and adjusted.
                If NInt(rowItem.Item("MeisaiID")) <> 16 Then
                    newRow = returnData.Tables("M_HtsTreePageOrder").NewRow

                    'データを写す
                    newRow.ItemArray = rowItem.ItemArray

                    'リリースバージョンは現行バージョンにする
                    newRow.Item("ReleaseVersion") = 1
                    'MeisaiIDが年度ごとに異なるのでDefaultOrderを基準にする
                    Select Case NInt(newRow.Item("MeisaiID"))
                        ' MeisaiIDs 17 to 20 move down one to fill the dropped 16. For example, 17
                        ' becomes 16 and 20 becomes 19. Rows from 21 up keep their IDs, which
                        ' leaves 20 free for the added row.
                        Case 17, 18, 19, 20
                            newRow.Item("MeisaiID") = NInt(newRow.Item("MeisaiID")) - 1
                        Case Else
                            '処理なし
                    End Select

                    Select Case NInt(newRow.Item("DefaultOrder"))
                        ' DefaultOrders 23 to 26 move up one to 24 to 27, which frees 23 for the
                        ' added row.
                        Case 23, 24, 25, 26
                            newRow.Item("DefaultOrder") = NInt(newRow.Item("DefaultOrder")) + 1
                        Case Else
                            '処理なし
                    End Select

                    Select Case NStr(newRow.Item("GroupName"))
                        ' HojinB06x12 keeps its group name and only loses the bracketed former
                        ' number in DisplayGroupName.
                        Case "HojinB06x12" : newRow.Item("DisplayGroupName") = "別表六(十二)"
                        Case "HojinB06x15"
                            newRow.Item("GroupName") = "HojinB06x13"
                            newRow.Item("DisplayGroupName") = "別表六(十三)"
                            newRow.Item("ToolTip") = "別六(十三) 事業基盤強化設備等を取得した場合等の法人税額の特別控除に関する明細書"
                        Case "HojinB06x26"
                            newRow.Item("GroupName") = "HojinB06x17"
                            newRow.Item("DisplayGroupName") = "別表六(十七)"
                            newRow.Item("ToolTip") = "別六(十七) 雇用者の数が増加した場合の法人税額の特別控除に関する明細書"
                        Case "HojinB06x27"
                            newRow.Item("GroupName") = "HojinB06x20"
                            newRow.Item("DisplayGroupName") = "別表六(二十)"
                            newRow.Item("ToolTip") = "別六(二十) 法人税の額から控除される特別控除額に関する明細書"
                        ' Besides the ToolTip change, this group's DisplayKbn and CustomOrder are
                        ' recorded so the new HojinB07x03 row can follow it.
                        Case "HojinB07x02"
                            newRow.Item("ToolTip") = "別七(二) 更生欠損金の損金算入及び民事再生等評価換えが行われる場合の再生等欠損金の損金算入に関する明細書"
                            prevCAdded = NBool(newRow.Item("DisplayKbn"))
                            prevCustomOrder = NInt(newRow.Item("CustomOrder"))
                        Case "HojinB12x10"
                            newRow.Item("GroupName") = "HojinB12x11"
                            newRow.Item("DisplayGroupName") = "別表十二(十一)"
                            newRow.Item("ToolTip") = "別十二(十一) 特別修繕準備金の損金算入に関する明細書"
                        Case Else
                            '処理なし
                    End Select

                    ' Each converted row is added to returnData in MeisaiID order.
                    returnData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
                End If
            Next

            ' The added row takes the freed MeisaiID 20 and DefaultOrder 23, with ReleaseVersion 1
            ' like the copied rows.
            newRow = returnData.Tables("M_HtsTreePageOrder").NewRow
            newRow.Item("JimushoID") = UserContext.JimushoID
            newRow.Item("MeisaiID") = 20
            newRow.Item("ReleaseVersion") = 1
            newRow.Item("DefaultOrder") = 23
            ' If HojinB07x02 is hidden, the new row goes to CustomOrder 1; otherwise it goes right
            ' after that row. For example, prevCustomOrder 7 gives 8.
            If prevCAdded = False Then
                newRow.Item("CustomOrder") = 1
            Else
                newRow.Item("CustomOrder") = prevCustomOrder + 1
            End If
            CustomOrder = NInt(newRow.Item("CustomOrder"))
            newRow.Item("DisplayKbn") = True
            newRow.Item("GroupName") = "HojinB07x03"
            newRow.Item("DisplayGroupName") = "別表七(三)"
            newRow.Item("ToolTip") = "別七(三) 民事再生等評価換えが行われる場合以外の再生等欠損金の損金算入及び解散の場合の欠損金の損金算入に関する明細書"
            returnData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

            ' Displayed rows other than HojinB07x03 with CustomOrder at or above the new row's
            ' value move down one, so the new row owns that position alone. Hidden rows keep their
            ' values.
            rowPrevList = returnData.Tables("M_HtsTreePageOrder").Select( _
                        String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB07x03')", CustomOrder) _
                        )

            Dim rowPrevItem2 As System.Data.DataRow
            For Each rowPrevItem2 In rowPrevList
                rowPrevItem2.Item("CustomOrder") = NInt(rowPrevItem2.Item("CustomOrder")) + 1
            Next

            ' The returned DataSet is new, while OldData still holds its own rows with the shifted
            ' CustomOrder values.
            Return returnData
        End Function
    End Class

End Namespace
