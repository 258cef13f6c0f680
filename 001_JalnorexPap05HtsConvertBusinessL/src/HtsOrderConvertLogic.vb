' Migrates the stored tree page order rows in M_HtsTreePageOrder for one office
' (userContext.JimushoID) to a newer release layout, with one public routine per system year. Each
' routine reads the rows stored under userContext.SubSystemVersion and picks a release number.
' From 2012 on, it also reads the rows of the previous version when they exist, and takes the
' release number from the Revision string in the Hts version history. It then reshapes the rows,
' deletes what is stored for that version and inserts the reshaped set. Every read and write on
' the page-order table goes through the caller's connection and transaction. The 2011 routine
' reshapes rows inline, while the later ones hand the reshaping to the matching VersionUpdate
' method and differ mainly in their revision thresholds.
Option Explicit On 
Option Strict On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess

''' <summary>
''' HTS税務署票順序ロジッククラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.4.1")> _
Partial Public Class HtsOrderConvertLogic

    ''' <summary>
    ''' シス２０１１の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2011(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)
        ' HtsConvertDac does every read and write of the page-order table in this routine; each
        ' call is given con and trans, so the final delete and insert commit or roll back with the
        ' caller's transaction.
        Dim dac As New HtsConvertDac
        ' These two hold the DisplayKbn and CustomOrder of the HojinB06x08 row seen during the
        ' copy loop; they decide where the new HojinB06x26 row is placed in the custom order.
        Dim blnExistsDisp06x08 As Boolean = False
        Dim intExistsCustomOrder06x08 As Integer = 0
        ' Holds the CustomOrder given to the new row, so rows at or after that position can be
        ' pushed back by one.
        Dim int06x26Order As Integer = 0
        ' Starts as Nothing so the cleanup at the end skips it when no conversion happens.
        Dim addDs As DataSet = Nothing

        ' Rows currently stored for this office and the current subsystem version.
        Dim currentDs As DataSet = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
        ' With no stored rows nothing is converted or written, and only the cleanup runs.
        If currentDs.Tables("M_HtsTreePageOrder").Rows.Count > 0 Then
            ' Only the first row's ReleaseVersion is checked, and the conversion runs only when it
            ' is 2; every row written below carries 3, so a repeat call over the converted data
            ' skips the conversion.
            If NullReplace.NInt(currentDs.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 2 Then
                ' Clone copies the table schema without any rows, so addDs starts empty and
                ' receives each converted copy plus the new row.
                addDs = currentDs.Clone()
                ' An empty filter selects every row, sorted by MeisaiID; the result is an array,
                ' so adding rows to addDs does not disturb this loop.
                Dim rows() As DataRow = currentDs.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
                Dim orderRow As DataRow
                For Each orderRow In rows
                    Dim newRow As DataRow = addDs.Tables("M_HtsTreePageOrder").NewRow
                    ' ItemArray copies every column value, including JimushoID and CustomOrder,
                    ' before the fields below are changed.
                    newRow.ItemArray = orderRow.ItemArray
                    '税務署3票目以降の明細ID,デフォルト順を1つずらす
                    newRow("ReleaseVersion") = 3
                    ' Moving MeisaiID 17 and above up by one frees 17 for the new row: 16 stays
                    ' 16, 17 becomes 18, 20 becomes 21; in ascending order each shifted value is
                    ' added before the next source row that would claim it.
                    If NullReplace.NInt(newRow("MeisaiID")) >= 17 Then
                        newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 1
                    End If
                    ' Same shift for DefaultOrder from 33 upward, leaving 33 free for the new row;
                    ' for example 32 stays and 33 becomes 34.
                    If NullReplace.NInt(newRow("DefaultOrder")) >= 33 Then
                        newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 1
                    End If

                    Dim strGroupName As String = NullReplace.NStr(newRow("GroupName"))
                    ' HojinB06x01 only gets new tooltip text, HojinB06x08 is read but not changed,
                    ' four groups are renamed with new display and tooltip text, and any other
                    ' group is copied with only the ReleaseVersion, MeisaiID and DefaultOrder
                    ' changes above.
                    Select Case strGroupName
                        Case "HojinB06x01"
                            newRow("ToolTip") = "別六(一) 所得税額の控除に関する明細書"
                            Exit Select
                        Case "HojinB06x08"
                            ' If more than one row has this group name, the values of the last one
                            ' in MeisaiID order are the ones kept.
                            blnExistsDisp06x08 = NullReplace.NBool(newRow("DisplayKbn"))
                            intExistsCustomOrder06x08 = NullReplace.NInt(newRow("CustomOrder"))
                            Exit Select
                        Case "HojinB06x11"
                            ' A renamed row keeps its MeisaiID, DisplayKbn and CustomOrder, so the
                            ' user's placement of the page carries over to the new group name.
                            newRow("GroupName") = "HojinB06x12"
                            newRow("DisplayGroupName") = "別表六(十二)【旧別表六(十一)】"
                            newRow("ToolTip") = "別六(十二) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"
                            Exit Select
                        Case "HojinB06x14"
                            newRow("GroupName") = "HojinB06x15"
                            newRow("DisplayGroupName") = "別表六(十五)【旧別表六(十四)】"
                            newRow("ToolTip") = "別六(十五) 事業基盤強化設備等を取得した場合等の法人税額の特別控除に関する明細書"
                            Exit Select
                        Case "HojinB06x21"
                            newRow("GroupName") = "HojinB06x22"
                            newRow("DisplayGroupName") = "別表六(二十二)【旧別表六(二十一)】"
                            newRow("ToolTip") = "別六(二十二) 情報基盤強化設備等を取得した場合の法人税額の特別控除額に関する明細書"
                            Exit Select
                        Case "HojinB06x24"
                            newRow("GroupName") = "HojinB06x27"
                            newRow("DisplayGroupName") = "別表六(二十七)【旧別表六(二十四)】"
                            newRow("ToolTip") = "別六(二十七) 法人税の額から控除される特別控除額に関する明細書"
                            Exit Select
                    End Select
                    ' Added only after all edits, so the row enters addDs in its final form.
                    addDs.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

                Next
                '新規 別六(二十六) の行を追加
                Dim new26Row As DataRow = addDs.Tables("M_HtsTreePageOrder").NewRow
                ' Columns not assigned below keep the defaults of the table schema copied by
                ' Clone.
                new26Row("JimushoID") = userContext.JimushoID
                ' 17 and 33 are the MeisaiID and DefaultOrder slots vacated by the shifts in the
                ' copy loop.
                new26Row("MeisaiID") = 17
                new26Row("ReleaseVersion") = 3
                new26Row("DefaultOrder") = 33
                ' When HojinB06x08 is not displayed, the new row goes first (1); otherwise it goes
                ' right after it, for example HojinB06x08 at 5 places the new row at 6.
                If blnExistsDisp06x08 = False Then
                    new26Row("CustomOrder") = 1
                Else
                    new26Row("CustomOrder") = intExistsCustomOrder06x08 + 1
                End If
                ' Read back from the row so the same value drives the filter below.
                int06x26Order = NullReplace.NInt(new26Row("CustomOrder"))
                ' The new row is always displayed, which is why it needs a slot in the custom
                ' order.
                new26Row("DisplayKbn") = True
                new26Row("GroupName") = "HojinB06x26"
                new26Row("DisplayGroupName") = "別表六(二十六)"
                new26Row("ToolTip") = "別六(二十六) 雇用者の数が増加した場合の法人税額の特別控除に関する明細書"
                addDs.Tables("M_HtsTreePageOrder").Rows.Add(new26Row)

                ' Pushes back every displayed row already at or after the new slot, but not the
                ' new row itself; with the new row at 6, rows at 6 and 7 become 7 and 8, and
                ' hidden rows keep their CustomOrder.
                rows = addDs.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x26')", int06x26Order))
                Dim updaterow As DataRow
                For Each updaterow In rows
                    updaterow("CustomOrder") = NullReplace.NInt(updaterow("CustomOrder")) + 1
                Next

                ' The stored rows for this office and version are removed first, so after the
                ' insert the table holds only the converted set.
                dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
                dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
            End If
        End If
        ' Only drops the reference; the object is not disposed here.
        dac = Nothing

        ' Both DataSets are disposed only when they were created; addDs is still Nothing when no
        ' conversion ran.
        If Not IsNothing(currentDs) Then
            currentDs.Dispose()
            currentDs = Nothing
        End If
        If Not IsNothing(addDs) Then
            addDs.Dispose()
            addDs = Nothing
        End If
    End Sub

    ''' <summary>
    ''' CMXの票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2012(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)

        '相続
        Dim currentDs As DataSet
        ' Holds the previous subsystem version's rows, or Nothing when that version has none
        ' stored.
        Dim olderDs As DataSet

        Dim dac As New HtsConvertDac

        ' Rows stored under the current subsystem version.
        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' Only when the previous version (SubSystemVersion - 1) has stored rows is that set read;
        ' a Nothing olderDs later tells this routine and VersionUpdate2012 that there is no
        ' previous set.
        If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
            olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
        Else
            olderDs = Nothing
        End If

        Dim rows() As DataRow
        Dim versionRevision As String
        Dim dac2 As New VersionControlDac
        Dim subSystemVersionHistoryDs As DataSet
        ' Version history of the Hts subsystem; its VersionControl table is searched by
        ' DataVersion to get the Revision string of a version.
        subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")
        Dim rowSubSystemVersionHistory As DataRow

        ''相続3.2.0以前のものを
        If Not IsNothing(olderDs) Then
            '20120405＊＊＊＊
            versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion - 1))(0)("Revision"))

            ' In the previous version's rows, when more than one Chiho20 row exists, those whose
            ' ReleaseVersion reads "3" are removed; the loop walks the Select array, so removing
            ' from the table does not upset it. The Revision looked up just before belongs to the
            ' previous DataVersion, and indexing (0) raises IndexOutOfRangeException if the
            ' history has no row for it.
            rows = olderDs.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho20'")
            ' With zero or one Chiho20 row the previous version is neither changed nor written
            ' back.
            If rows.Length > 1 Then
                For Each rowSubSystemVersionHistory In rows
                    If NullReplace.NStr(rowSubSystemVersionHistory("ReleaseVersion")) = "3" Then
                        olderDs.Tables("M_HtsTreePageOrder").Rows.Remove(rowSubSystemVersionHistory)
                    End If
                Next
                ' Commits the table's pending changes before the set is passed on or written.
                olderDs.Tables("M_HtsTreePageOrder").AcceptChanges()

                ' The ordinal string comparison runs VersionUpdate2011 on the previous set only
                ' for revisions at or after "23.2.0"; for example "23.3.1" qualifies and "23.1.5"
                ' does not.
                If "23.2.0" <= versionRevision Then
                    ' The returned DataSet replaces olderDs, so the set written back below, and
                    ' later passed to VersionUpdate2012, is the updated one.
                    olderDs = VersionUpdate2011(userContext, olderDs, Nothing, 3)
                End If

                ' The previous version's stored rows are replaced, under SubSystemVersion - 1, by
                ' the cleaned set.
                dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
                dac.InsertHtsTreePageOrder(olderDs, con, trans, userContext.SubSystemVersion - 1, userContext.User.UserID)
            End If
        End If


        Dim addDs As DataSet
        ' Chiho20 rows of the current version, sorted by MeisaiID so the one with the lowest
        ' MeisaiID comes first.
        rows = currentDs.Tables("M_HtsTreePageOrder").Select("GroupName = 'Chiho20'", "MeisaiID")
        ' Stays False for the first row only, so that row is kept and every later one is removed.
        Dim blnDel As Boolean = False
        blnDel = False
        ' Only a duplicated Chiho20 entry triggers the cleanup and renumbering; with one or none
        ' the current rows pass to VersionUpdate2012 as stored.
        If rows.Length > 1 Then
            ''相続2票目を削除
            For Each rowSubSystemVersionHistory In rows
                ' Example: Chiho20 rows with MeisaiID 10, 14 and 22 keep 10 and remove 14 and 22.
                If blnDel = True Then
                    currentDs.Tables("M_HtsTreePageOrder").Rows.Remove(rowSubSystemVersionHistory)
                Else
                    blnDel = True
                End If
            Next
            currentDs.Tables("M_HtsTreePageOrder").AcceptChanges()

            ' After the removal, displayed rows are renumbered in MeisaiID order so CustomOrder
            ' has no gap where a removed row sat.
            rows = currentDs.Tables("M_HtsTreePageOrder").Select("DisplayKbn = 1", "MeisaiID")
            Dim i As Integer = 1
            For Each rowSubSystemVersionHistory In rows
                ' For example, displayed rows with MeisaiID 2, 5 and 9 get CustomOrder 1, 2 and 3,
                ' whatever order they had before.
                rowSubSystemVersionHistory("CustomOrder") = i
                i = i + 1
            Next
        End If

        '20120405＊＊＊＊
        versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
        ' The Revision is that of the current DataVersion; the two cases split all strings at
        ' "24.1.0" by ordinal comparison, so releaseVersion is always set: "24.0.3" gives 1 and
        ' "24.1.0" or later gives 2.
        Dim releaseVersion As Integer
        Select Case versionRevision
            Case Is < "24.1.0"
                releaseVersion = 1
            Case Is >= "24.1.0"
                releaseVersion = 2
        End Select
        ' The current rows, possibly cleaned above, and the previous set, possibly Nothing or the
        ' VersionUpdate2011 result, are handed over; the returned DataSet is what gets stored.
        addDs = VersionUpdate2012(userContext, currentDs, olderDs, releaseVersion)

        ' Delete before insert so the current version holds exactly the rows of addDs after this
        ' routine.
        dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
        dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

        dac = Nothing

        ' Each DataSet that was created is disposed and its reference cleared.
        If Not IsNothing(currentDs) Then
            currentDs.Dispose()
            currentDs = Nothing
        End If
        If Not IsNothing(olderDs) Then
            olderDs.Dispose()
            olderDs = Nothing
        End If
        '20120329
        If Not IsNothing(addDs) Then
            addDs.Dispose()
            addDs = Nothing
        End If
    End Sub

    ''' <summary>
    ''' シス2013の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2013(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)
        '相続
        Dim currentDs As DataSet
        ' Stays Nothing when the previous version has no stored rows, and is passed to
        ' VersionUpdate2013 in that state.
        Dim olderDs As DataSet

        ' Every access to the page-order table gets con and trans, so the final delete and insert
        ' are part of the caller's transaction.
        Dim dac As New HtsConvertDac

        ' Rows stored for the current subsystem version, the input to the reshaping.
        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' The previous version (SubSystemVersion - 1) is read only if rows exist for it.
        If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
            olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
        Else
            olderDs = Nothing
        End If

        Dim versionRevision As String
        Dim dac2 As New VersionControlDac
        Dim subSystemVersionHistoryDs As DataSet
        subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")

        ' Revision of the current DataVersion; indexing (0) raises IndexOutOfRangeException if the
        ' version history has no row for it.
        versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
        Dim releaseVersion As Integer
        ' Ordinal string comparison against "25.1.0": "25.0.9" gives 1, "25.1.0" or later gives 2,
        ' so every revision gets a value.
        Select Case versionRevision
            Case Is < "25.1.0"
                releaseVersion = 1
            Case Is >= "25.1.0"
                releaseVersion = 2
        End Select
        Dim addDs As DataSet
        ' The returned DataSet is the complete set written for the current version.
        addDs = VersionUpdate2013(userContext, currentDs, olderDs, releaseVersion)

        ' Replaces all stored rows of the current version with the returned set.
        dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
        dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

        dac = Nothing

        ' DataSets created in this routine are disposed once the rows are written.
        If Not IsNothing(currentDs) Then
            currentDs.Dispose()
            currentDs = Nothing
        End If
        If Not IsNothing(olderDs) Then
            olderDs.Dispose()
            olderDs = Nothing
        End If
        If Not IsNothing(addDs) Then
            addDs.Dispose()
            addDs = Nothing
        End If
    End Sub

    ''' <summary>
    ''' シス2014の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2014(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)
        '相続
        Dim currentDs As DataSet
        Dim olderDs As DataSet

        ' Same flow as the 2013 routine, except for the three-way revision split below.
        Dim dac As New HtsConvertDac

        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' Nothing is passed on when the previous version has no stored rows.
        If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
            olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
        Else
            olderDs = Nothing
        End If

        Dim versionRevision As String
        Dim dac2 As New VersionControlDac
        Dim subSystemVersionHistoryDs As DataSet
        subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")

        ' Revision of the current DataVersion; with no matching history row, indexing (0) raises
        ' IndexOutOfRangeException.
        versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
        Dim releaseVersion As Integer
        ' Three release numbers around "26.1.0" by ordinal comparison: "26.0.9" gives 1, exactly
        ' "26.1.0" gives 2, "26.1.1" gives 3.
        Select Case versionRevision
            Case Is < "26.1.0"
                releaseVersion = 1
            Case Is = "26.1.0"
                releaseVersion = 2
            Case Is > "26.1.0"
                releaseVersion = 3
        End Select
        Dim addDs As DataSet
        ' Receives 1, 2 or 3 from the split above, together with the current and possibly Nothing
        ' previous sets.
        addDs = VersionUpdate2014(userContext, currentDs, olderDs, releaseVersion)

        ' Delete then insert, inside the caller's transaction, so the version ends up holding only
        ' the returned rows.
        dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
        dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

        dac = Nothing

        If Not IsNothing(currentDs) Then
            currentDs.Dispose()
            currentDs = Nothing
        End If
        If Not IsNothing(olderDs) Then
            olderDs.Dispose()
            olderDs = Nothing
        End If
        If Not IsNothing(addDs) Then
            addDs.Dispose()
            addDs = Nothing
        End If
    End Sub

    ''' <summary>
    ''' シス2015の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2015(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)
        '相続
        Dim currentDs As DataSet
        Dim olderDs As DataSet

        Dim dac As New HtsConvertDac

        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' The previous version's rows are read only when they exist; otherwise Nothing is passed
        ' on.
        If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
            olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
        Else
            olderDs = Nothing
        End If

        Dim versionRevision As String
        Dim dac2 As New VersionControlDac
        Dim subSystemVersionHistoryDs As DataSet
        subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")

        ' Revision of the current DataVersion taken from the Hts history.
        versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
        Dim releaseVersion As Integer
        ' "27.1.0" splits the range by ordinal comparison: "27.0.5" gives 1, "27.1.0" or later
        ' gives 2.
        Select Case versionRevision
            Case Is < "27.1.0"
                releaseVersion = 1
            Case Is >= "27.1.0"
                releaseVersion = 2
        End Select
        Dim addDs As DataSet
        ' The returned DataSet becomes the stored set for the current version.
        addDs = VersionUpdate2015(userContext, currentDs, olderDs, releaseVersion)

        ' Replaces the current version's stored rows with the returned set.
        dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
        dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

        dac = Nothing

        If Not IsNothing(currentDs) Then
            currentDs.Dispose()
            currentDs = Nothing
        End If
        If Not IsNothing(olderDs) Then
            olderDs.Dispose()
            olderDs = Nothing
        End If
        If Not IsNothing(addDs) Then
            addDs.Dispose()
            addDs = Nothing
        End If
    End Sub

    ''' <summary>
    ''' シス2016の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2016(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)

        '相続
        Dim currentDs As DataSet
        Dim olderDs As DataSet

        Dim dac As New HtsConvertDac

        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' A Nothing olderDs tells VersionUpdate2016 that no previous set exists.
        If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
            olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
        Else
            olderDs = Nothing
        End If

        Dim versionRevision As String
        Dim dac2 As New VersionControlDac
        Dim subSystemVersionHistoryDs As DataSet
        subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")

        ' Revision of the current DataVersion; indexing (0) raises IndexOutOfRangeException if no
        ' history row matches.
        versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
        Dim releaseVersion As Integer
        ' "28.1.0" is the threshold: "28.0.2" gives 1, "28.1.0" or later gives 2.
        Select Case versionRevision
            Case Is < "28.1.0"
                releaseVersion = 1
            Case Is >= "28.1.0"
                releaseVersion = 2
        End Select
        Dim addDs As DataSet
        ' Its result is written below as the full set for the current version.
        addDs = VersionUpdate2016(userContext, currentDs, olderDs, releaseVersion)

        ' Delete then insert replaces the current version's rows inside the caller's transaction.
        dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
        dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

        dac = Nothing

        If Not IsNothing(currentDs) Then
            currentDs.Dispose()
            currentDs = Nothing
        End If
        If Not IsNothing(olderDs) Then
            olderDs.Dispose()
            olderDs = Nothing
        End If
        If Not IsNothing(addDs) Then
            addDs.Dispose()
            addDs = Nothing
        End If
    End Sub

    ''' <summary>
    ''' シス2017の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2017(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)
        Dim currentDs As DataSet
        Dim olderDs As DataSet

        Dim dac As New HtsConvertDac

        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' From this routine on, a Nothing result from the read skips everything, including the
        ' version lookup, the write and the cleanup.
        If Not IsNothing(currentDs) Then
            ' The previous version is read only when stored rows exist for it.
            If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
            Else
                olderDs = Nothing
            End If

            Dim versionRevision As String
            Dim dac2 As New VersionControlDac
            Dim subSystemVersionHistoryDs As DataSet
            subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")

            ' Revision of the current DataVersion; with no matching history row, indexing (0)
            ' raises IndexOutOfRangeException.
            versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
            Dim releaseVersion As Integer
            ' "29.1.0" splits by ordinal comparison: "29.0.4" gives 1, "29.1.0" or later gives 2.
            Select Case versionRevision
                Case Is < "29.1.0"                                          'CMX2017 作成
                    releaseVersion = 1
                Case Is >= "29.1.0"                                         'CMX2017 拡張版作成
                    releaseVersion = 2
            End Select
            Dim addDs As DataSet
            ' The reshaped set returned here is written as the current version's rows.
            addDs = VersionUpdate2017(userContext, currentDs, olderDs, releaseVersion)

            ' Delete before insert, so only the returned rows remain for this version.
            dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
            dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

            dac = Nothing

            If Not IsNothing(currentDs) Then
                currentDs.Dispose()
                currentDs = Nothing
            End If
            If Not IsNothing(olderDs) Then
                olderDs.Dispose()
                olderDs = Nothing
            End If
            If Not IsNothing(addDs) Then
                addDs.Dispose()
                addDs = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' シス2018の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2018(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)
        Dim currentDs As DataSet
        Dim olderDs As DataSet

        Dim dac As New HtsConvertDac

        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' When the read returns Nothing, nothing is written or disposed.
        If Not IsNothing(currentDs) Then
            If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
            Else
                olderDs = Nothing
            End If

            Dim versionRevision As String
            Dim dac2 As New VersionControlDac
            Dim subSystemVersionHistoryDs As DataSet
            subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")

            ' Revision of the current DataVersion from the Hts history.
            versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
            Dim releaseVersion As Integer
            ' "30.1.0" threshold: "30.0.9" gives 1, "30.1.0" or later gives 2.
            Select Case versionRevision
                Case Is < "30.1.0"                                          'CMX2018 作成
                    releaseVersion = 1
                Case Is >= "30.1.0"                                         'CMX2018 拡張版作成
                    releaseVersion = 2
            End Select
            Dim addDs As DataSet
            ' The returned set replaces the stored rows below.
            addDs = VersionUpdate2018(userContext, currentDs, olderDs, releaseVersion)

            ' Runs in the caller's transaction, so a failed insert can be rolled back together
            ' with the delete.
            dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
            dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

            dac = Nothing

            If Not IsNothing(currentDs) Then
                currentDs.Dispose()
                currentDs = Nothing
            End If
            If Not IsNothing(olderDs) Then
                olderDs.Dispose()
                olderDs = Nothing
            End If
            If Not IsNothing(addDs) Then
                addDs.Dispose()
                addDs = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' シス2019の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2019(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)
        Dim currentDs As DataSet
        Dim olderDs As DataSet

        Dim dac As New HtsConvertDac

        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' Same guarded flow as the 2017 and 2018 routines.
        If Not IsNothing(currentDs) Then
            If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
            Else
                olderDs = Nothing
            End If

            Dim versionRevision As String
            Dim dac2 As New VersionControlDac
            Dim subSystemVersionHistoryDs As DataSet
            subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")

            ' Revision of the current DataVersion; indexing (0) raises IndexOutOfRangeException if
            ' the history has no row for it.
            versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))
            Dim releaseVersion As Integer
            ' "31.1.0" threshold: "31.0.7" gives 1, "31.1.0" or later gives 2.
            Select Case versionRevision
                Case Is < "31.1.0"                                          'CMX2019 作成
                    releaseVersion = 1
                Case Is >= "31.1.0"                                         'CMX2019 拡張版作成
                    releaseVersion = 2
            End Select
            Dim addDs As DataSet
            ' Its result is stored as the full row set for the current version.
            addDs = VersionUpdate2019(userContext, currentDs, olderDs, releaseVersion)

            ' Delete then insert replaces the current version's rows.
            dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
            dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

            dac = Nothing

            If Not IsNothing(currentDs) Then
                currentDs.Dispose()
                currentDs = Nothing
            End If
            If Not IsNothing(olderDs) Then
                olderDs.Dispose()
                olderDs = Nothing
            End If
            If Not IsNothing(addDs) Then
                addDs.Dispose()
                addDs = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' シス2020の票順序を更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="con">接続中のコネクション</param>
    ''' <param name="trans">現在のトランザクション</param>
    ''' <remarks></remarks>
    Public Sub HtsOrderConvert2020(ByVal userContext As UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction)
        Dim currentDs As DataSet
        Dim olderDs As DataSet
        Dim versionRevision As String
        ' Starts at 0 and stays 0 when the revision is below "32.0.0", and is still passed to
        ' VersionUpdate2020 in that case.
        Dim releaseVersion As Integer = 0

        Dim dac As New HtsConvertDac

        currentDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)

        ' When the read returns Nothing, the routine does nothing further.
        If Not IsNothing(currentDs) Then
            If dac.IsExistsHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1) = True Then
                olderDs = dac.GetHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion - 1)
            Else
                olderDs = Nothing
            End If

            Dim dac2 As New VersionControlDac
            Dim subSystemVersionHistoryDs As DataSet
            subSystemVersionHistoryDs = dac2.GetSubSystemVersionHistory(userContext.JimushoID, "Hts")

            ' Revision of the current DataVersion; with no matching history row, indexing (0)
            ' raises IndexOutOfRangeException.
            versionRevision = NullReplace.NStr(subSystemVersionHistoryDs.Tables("VersionControl").Select(String.Format("DataVersion = {0}", userContext.SubSystemVersion))(0)("Revision"))

            ' Half-open ranges by ordinal comparison: "31.9.0" leaves 0, "32.1.5" gives 1,
            ' "32.2.0" or later gives 2.
            If "32.0.0" <= versionRevision AndAlso versionRevision < "32.2.0" Then            'CMX2020
                releaseVersion = 1
            ElseIf "32.2.0" <= versionRevision Then                                          'CMX2020 拡張版
                releaseVersion = 2
            End If

            Dim addDs As DataSet
            ' The returned DataSet is the complete set stored for the current version.
            addDs = VersionUpdate2020(userContext, currentDs, olderDs, releaseVersion)

            ' Replaces the current version's stored rows with the returned set in the caller's
            ' transaction.
            dac.DeleteHtsTreePageOrder(userContext.JimushoID, con, trans, userContext.SubSystemVersion)
            dac.InsertHtsTreePageOrder(addDs, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

            dac = Nothing

            ' DataSets created in this routine are disposed after the write.
            If Not IsNothing(currentDs) Then
                currentDs.Dispose()
                currentDs = Nothing
            End If
            If Not IsNothing(olderDs) Then
                olderDs.Dispose()
                olderDs = Nothing
            End If
            If Not IsNothing(addDs) Then
                addDs.Dispose()
                addDs = Nothing
            End If
        End If
    End Sub
End Class
