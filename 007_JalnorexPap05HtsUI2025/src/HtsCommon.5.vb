' Shared screen helpers. The row helpers edit a JalnorexMultiRowSheetEx in whole MRows: each reads
' the active position and the 0-based sheet bounds first and brackets its Copy/Clear edits with
' the same KeyAction call. Each returns a row index the caller can use to reposition. The message
' helpers look up text by ID through FwkMessageInfoLogicGW and show it through UIUtil. The
' item-guide helpers share the CmmKomokuGuideData passed in: rows added by AddKomokuGuide are
' numbered by GetNewKomokuGuideNumber and are read back by both display and existence checks
' through CreateKomokuGuideDataSet.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class HtsCommon

#Region "行移動関連"

    ''' <summary>
    ''' 行挿入処理
    ''' </summary>
    ''' <param name="dgdEx">行挿入するデータグリッド</param>
    ''' <returns>挿入された行数</returns>
    ''' <remarks></remarks>
    Friend Shared Function InsertFlexibleMRow(ByVal dgdEx As JalnorexMultiRowSheetEx) As Integer
        ' The same KeyAction call opens and closes every row-editing helper here, wrapping the
        ' sheet edits between them; it is kept as the numeric cast.
        dgdEx.KeyAction(CType(18, MKeyAction))

        ' The 0-based last indices are computed once. The row count inside an MRow is read from
        ' MRow 0, so every MRow is assumed to share that layout.
        Dim mpos As MPosition = dgdEx.ActivePosition
        Dim mrow As Integer = mpos.MRow
        Dim maxMRows As Integer = dgdEx.MaxMRows - 1
        Dim maxColumns As Integer = dgdEx.MaxColumns - 1
        Dim maxRows As Integer = dgdEx.GetMRow(0).MaxRows - 1

        ' The sheet grows by one MRow when the cursor is on the last MRow or the last MRow holds
        ' input, so the downward shift never pushes data off the end. If the last MRow is blank it
        ' is simply overwritten. Example: 5 MRows, cursor on 2, MRow 4 blank: no growth, and MRows
        ' 2..3 move to 3..4.
        If mrow = maxMRows OrElse Not IsBlankMRow(dgdEx, maxMRows) Then
            dgdEx.MaxMRows += 1
            maxMRows += 1
            ' InitCell is called right after every MaxMRows change in this file.
            dgdEx.Controller.InitCell()
        End If

        ' The block from the cursor's MRow to the second-to-last MRow (after any growth) moves
        ' down one, then the cursor's MRow is cleared, leaving a blank MRow there. Example: 6
        ' MRows after growth, cursor 2: MRows 2..4 are copied to 3..5.
        Dim copymrange As New MRange(mrow, 0, 0, maxMRows - 1, maxColumns, maxRows)
        dgdEx.Copy(copymrange, New MPosition(mrow + 1, 0, 0))
        dgdEx.Clear(New MRange(mrow, 0, 0, mrow, maxColumns, maxRows))

        dgdEx.KeyAction(CType(18, MKeyAction))

        ' The value returned is the 0-based index of the new blank MRow, which is the cursor's
        ' unchanged MRow.
        Return mrow
    End Function

    ''' <summary>
    ''' 行削除処理
    ''' </summary>
    ''' <param name="dgdEx">行挿入するデータグリッド</param>
    ''' <param name="defaultMrows">初期表示行数</param>
    ''' <returns>削除された行位置(0ORG)</returns>
    ''' <remarks></remarks>
    Friend Shared Function DeleteFlexibleMRow(ByVal dgdEx As JalnorexMultiRowSheetEx, ByVal defaultmrows As Integer) As Integer

        dgdEx.KeyAction(CType(18, MKeyAction))

        Dim mpos As MPosition = dgdEx.ActivePosition
        Dim mrow As Integer = mpos.MRow
        Dim maxMRows As Integer = dgdEx.MaxMRows - 1
        Dim maxColumns As Integer = dgdEx.MaxColumns - 1
        Dim maxRows As Integer = dgdEx.GetMRow(0).MaxRows - 1

        ' Every MRow below the cursor moves up one, overwriting the deleted MRow. When the cursor
        ' is on the last MRow nothing is copied.
        If mrow < maxMRows Then
            dgdEx.Copy(New MRange(mrow + 1, 0, 0, maxMRows, maxColumns, maxRows), New MPosition(mrow, 0, 0))
        End If

        ' When the count equals defaultmrows, the last MRow is blanked instead of removed, so the
        ' sheet keeps that size.
        If dgdEx.MaxMRows = defaultmrows Then
            dgdEx.Clear(New MRange(maxMRows, 0, 0, maxMRows, maxColumns, maxRows))
        Else
            ' Removing the last MRow drops either the duplicate left behind by the shift or, when
            ' the cursor was on it, the deleted MRow itself.
            dgdEx.MaxMRows -= 1
            dgdEx.Controller.InitCell()

            ' If the deleted MRow was the last one, the returned position moves up so it stays
            ' inside the sheet. Example: 4 MRows, cursor 3: the count becomes 3 and the method
            ' returns 2.
            If dgdEx.MaxMRows - 1 < mrow Then
                mrow -= 1
            End If
        End If

        dgdEx.KeyAction(CType(18, MKeyAction))

        Return mrow
    End Function

    ''' <summary>
    ''' MRow単位の行コピー
    ''' </summary>
    ''' <param name="dgdEx">行コピー対象のデータグリッド</param>
    ''' <returns>コピー先位置(1ORG)</returns>
    ''' <remarks></remarks>
    Friend Shared Function CopyFlexibleMRow(ByVal dgdEx As JalnorexMultiRowSheetEx) As Integer

        ' Copies the MRow above the cursor into the cursor's MRow. On MRow 0 there is nothing
        ' above, so it returns -1 before any edit or KeyAction call.
        Dim mpos As MPosition = dgdEx.ActivePosition
        Dim mrow As Integer = mpos.MRow
        If mrow = 0 Then
            Return -1
        End If

        Dim maxMRows As Integer = dgdEx.MaxMRows - 1

        dgdEx.KeyAction(CType(18, MKeyAction))
        Dim maxColumns As Integer = dgdEx.MaxColumns - 1
        Dim copymrange As New MRange(mrow - 1, 0, 0, mrow - 1, maxColumns, dgdEx.GetMRow(0).MaxRows - 1)
        ' The cursor's MRow is overwritten, not shifted; MRows below it keep their contents.
        dgdEx.Copy(copymrange, New MPosition(mrow, 0, 0))

        ' When the copy landed on the last MRow, one more MRow is appended so a row exists after
        ' the copy.
        If mrow = maxMRows Then
            dgdEx.MaxMRows += 1
            dgdEx.Controller.InitCell()
        End If

        dgdEx.KeyAction(CType(18, MKeyAction))

        ' The copy target is returned 1-based. Example: cursor on 0-based MRow 3 returns 4.
        Return mrow + 1
    End Function

    ''' <summary>
    ''' MRow単位の行コピー(開始行挿入されない)
    ''' </summary>
    ''' <param name="dgdEx">行コピー対象のデータグリッド</param>
    ''' <returns>コピー先位置(1ORG)</returns>
    ''' <remarks></remarks>
    Friend Shared Function CopyMRow(ByVal dgdEx As JalnorexMultiRowSheetEx) As Integer

        ' Same copy as CopyFlexibleMRow, but the sheet is never grown, and the cursor's 0-based
        ' MRow is returned rather than mrow + 1.
        Dim mpos As MPosition = dgdEx.ActivePosition
        Dim mrow As Integer = mpos.MRow
        If mrow = 0 Then
            Return -1
        End If

        dgdEx.KeyAction(CType(18, MKeyAction))
        Dim maxColumns As Integer = dgdEx.MaxColumns - 1
        Dim maxRows As Integer = dgdEx.GetMRow(0).MaxRows - 1
        Dim copymrange As New MRange(mrow - 1, 0, 0, mrow - 1, maxColumns, maxRows)
        dgdEx.Copy(copymrange, New MPosition(mrow, 0, 0))

        dgdEx.KeyAction(CType(18, MKeyAction))

        Return mrow
    End Function

    ''' <summary>
    ''' 空行かの判定処理
    ''' </summary>
    ''' <param name="dgdEx">判定対象行を含むデータグリッド</param>
    ''' <param name="mrow">対象行位置(0ORG)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function IsBlankMRow(ByVal dgdEx As JalnorexMultiRowSheetEx, ByVal mrow As Integer) As Boolean

        ' Only cells that can be activated and are unlocked are checked. A non-numeric cell makes
        ' the MRow non-blank whenever its Value is not Nothing. A NumberEditor cell does so only
        ' when its value is non-zero.
        Dim iColumnCnt As Integer
        Dim iRowCnt As Integer

        'データグリッドの各列および行に対してチェック
        For iColumnCnt = 0 To dgdEx.MaxColumns - 1
            For iRowCnt = 0 To dgdEx.GetMRow(0).MaxRows - 1
                'アクティブ可能かつロックされていないセルの場合、空行かのチェック実施
                If dgdEx(mrow, iColumnCnt, iRowCnt).CanActivate = True AndAlso dgdEx(mrow, iColumnCnt, iRowCnt).Lock = False Then
                    If Not TypeOf dgdEx(mrow, iColumnCnt, iRowCnt).Editor Is NumberEditor Then
                        If dgdEx(mrow, iColumnCnt, iRowCnt).Value IsNot Nothing Then Return False
                    Else
                        ' Because of CDec, a numeric cell holding 0 counts as blank. Example: 0
                        ' keeps the MRow blank, 12 returns False.
                        If dgdEx(mrow, iColumnCnt, iRowCnt).Value IsNot Nothing AndAlso CDec(dgdEx(mrow, iColumnCnt, iRowCnt).Value) <> 0 Then
                            Return False
                        End If
                    End If
                End If
            Next
        Next
        ' Reached only when no editable cell held input. An MRow whose values sit only in locked
        ' or non-activatable cells is reported blank.
        Return True

    End Function

    ''' <summary>
    ''' 行挿入時の挿入位置
    ''' </summary>
    ''' <param name="dgdEx">挿入対象行を含むデータグリッド</param>
    ''' <returns>挿入位置(0ORG)</returns>
    ''' <remarks></remarks>
    Private Shared Function GetBlankMRow(ByVal dgdEx As JalnorexMultiRowSheetEx) As Integer
        ' Scans from the top and returns the first MRow that IsBlankMRow reports blank, or -1 when
        ' every MRow has input.
        Dim rowCnt As Integer
        For rowCnt = 0 To dgdEx.MaxMRows - 1
            If IsBlankMRow(dgdEx, rowCnt) Then
                Return rowCnt
            End If
        Next

        Return -1
    End Function

#End Region
#Region "エラーメッセージ、警告メッセージ、インフォメッセージ確認メッセージ"
    ''' <summary>
    ''' エラーメッセージ表示
    ''' </summary>
    ''' <param name="uContext"></param>
    ''' <param name="idMessage"></param>
    ''' <remarks></remarks>
    Friend Shared Sub ShowGetErrorMessage(ByVal uContext As UserContextData, ByVal idMessage As String)
        ' The message is fetched by ID with the six extra arguments empty. Nothing means the ID is
        ' not registered, and then an error box naming the ID is shown.
        Dim mInfo As New MessageInfoData
        Dim msgLogic As New FwkMessageInfoLogicGW
        mInfo = msgLogic.GetMessageInfo(uContext, idMessage, "", "", "", "", "", "")
        If mInfo Is Nothing Then
            UIUtil.ShowErrorMessage("メッセージが登録されていません。'" & idMessage & "'を登録してください", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Else
            UIUtil.ShowErrorMessage(mInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End If
    End Sub
    ''' <summary>
    ''' 警告メッセージ表示
    ''' </summary>
    ''' <param name="uContext"></param>
    ''' <param name="idMessage"></param>
    ''' <remarks></remarks>
    Friend Shared Sub ShowGetWarningMessage(ByVal uContext As UserContextData, ByVal idMessage As String)
        ' Uses the same lookup as the error helper. Only a found message is shown in warning
        ' style; an unregistered ID still produces the error box.
        Dim mInfo As New MessageInfoData
        Dim msgLogic As New FwkMessageInfoLogicGW
        mInfo = msgLogic.GetMessageInfo(uContext, idMessage, "", "", "", "", "", "")
        If mInfo Is Nothing Then
            UIUtil.ShowErrorMessage("メッセージが登録されていません。'" & idMessage & "'を登録してください", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Else
            UIUtil.ShowWarningMessage(mInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Warning, False)
        End If
    End Sub
    ''' <summary>
    ''' インフォメーションメッセージ表示
    ''' </summary>
    ''' <param name="uContext"></param>
    ''' <param name="idMessage"></param>
    ''' <remarks></remarks>
    Friend Shared Sub ShowGetInfomationMessage(ByVal uContext As UserContextData, ByVal idMessage As String)
        ' Uses the same lookup; only a found message is shown as information.
        Dim mInfo As New MessageInfoData
        Dim msgLogic As New FwkMessageInfoLogicGW
        mInfo = msgLogic.GetMessageInfo(uContext, idMessage, "", "", "", "", "", "")
        If mInfo Is Nothing Then
            UIUtil.ShowErrorMessage("メッセージが登録されていません。'" & idMessage & "'を登録してください", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Else
            UIUtil.ShowInfomationMessage(mInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Information, False)
        End If
    End Sub
    ''' <summary>
    ''' 確認メッセージ表示
    ''' </summary>
    ''' <param name="uContext"></param>
    ''' <param name="idMessage"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function ShowGetConfirmMessage(ByVal uContext As UserContextData, ByVal idMessage As String) As DialogResult
        ' When the ID is registered, the Yes/No answer from UIUtil.ShowConfirmMessage is passed
        ' back. Otherwise only the error box is shown.
        Dim mInfo As New MessageInfoData
        Dim msgLogic As New FwkMessageInfoLogicGW
        mInfo = msgLogic.GetMessageInfo(uContext, idMessage, "", "", "", "", "", "")
        If mInfo Is Nothing Then
            UIUtil.ShowErrorMessage("メッセージが登録されていません。'" & idMessage & "'を登録してください", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Else
            Return UIUtil.ShowConfirmMessage(mInfo.MessageContents, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False)
        End If
    End Function
#End Region
#Region "項目ガイド共通部品"
    ''' <summary>
    ''' フォーム表示ガイド初期化
    ''' </summary>
    ''' <param name="uContext">ログインユーザー情報</param>
    ''' <param name="guide">表示フォームのガイド</param>
    ''' <param name="komokuguidedata">項目ガイドデータセット</param>
    ''' <param name="komokuguidenumber">項目ガイド番号</param>
    ''' <remarks></remarks>
    Friend Shared Sub InitKomokuGuide(ByVal uContext As UserContextData, ByVal guide As JalnorexGuide, ByVal komokuguidedata As CmmKomokuGuideData, ByVal komokuguidenumber As KomokuGuideNumber)

        ' The title row is found by the user's JimushoID, the given guide number and a fixed
        ' GuideNumber of 1, through the table's key finder; the result may be Nothing.
        Dim rKomokuGuide As CmmKomokuGuideData.M_CmmKomokuGuideRow

        'Guideパネルを初期化
        '項目ガイドメニューを初期化
        guide.IsViewConnect = False
        ' Both guide flags are reset before the title is set, so each initialisation starts from
        ' the same state.
        guide.IsAddGuide = False


        '項目ガイド名は（0:全体項目ガイドとする）
        rKomokuGuide = komokuguidedata.M_CmmKomokuGuide.FindByJimushoIDKomokuGuideNumberGuideNumber(uContext.JimushoID, komokuguidenumber, 1)

        '２階層フォームのサブフォームにて、使用するため
        If Not rKomokuGuide Is Nothing Then
            guide.GuideTitle = rKomokuGuide.KomokuGuideName
        Else
            guide.GuideTitle = "" '前の項目ガイド名が残っているため必要
        End If

    End Sub

    ''' <summary>
    ''' 項目ガイドの表示
    ''' </summary>
    ''' <param name="guide">表示フォームのガイド</param>
    ''' <param name="komokuguidedata">項目ガイドデータセット</param>
    ''' <param name="kguidenum">項目ガイド番号</param>
    ''' <remarks></remarks>
    Friend Shared Sub ShowKomokuGuide(ByVal guide As JalnorexGuide, ByVal komokuguidedata As CmmKomokuGuideData, ByVal kguidenum As KomokuGuideNumber)

        '項目ガイドの表示
        Dim guideResult As GuideResultData = New GuideResultData()
        ' The guide gets a DataSet built from the rows of komokuguidedata that match kguidenum, so
        ' rows added by AddKomokuGuide appear on the next display.
        guideResult.GuideView = CreateKomokuGuideDataSet(komokuguidedata, kguidenum)
        guide.DisplayGuide(guideResult)

    End Sub

    ''' <summary>
    ''' 項目ガイド選択後モード分岐処理で他のセルにフォーカスがあるときにfalseになる
    ''' </summary>
    ''' <param name="e">ãªè¡ãã­ã¼è¦ç´ </param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function IsLeaveCellWhithGuideClose(ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) As Boolean

        ' Returns False for the seven MoveStatus values in the Case list and True for any other
        ' move. The MLeaveCellEventArgs overload uses the identical list, so the two must be
        ' changed together.
        Select Case e.MoveStatus

            Case CType(2, GrapeCity.Win.ElTabelle.MoveStatus), CType(13, GrapeCity.Win.ElTabelle.MoveStatus), _
                 CType(99, GrapeCity.Win.ElTabelle.MoveStatus), CType(10, GrapeCity.Win.ElTabelle.MoveStatus), CType(7, GrapeCity.Win.ElTabelle.MoveStatus), _
                 CType(6, GrapeCity.Win.ElTabelle.MoveStatus), CType(-1, GrapeCity.Win.ElTabelle.MoveStatus)
                Return False
        End Select

        Return True

    End Function

    ''' <summary>
    ''' 項目ガイド選択後モード分岐処理で他のセルにフォーカスがあるときにfalseになる(行移動拡張版)
    ''' </summary>
    ''' <param name="e">ãªè¡ãã­ã¼è¦ç´ </param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function IsLeaveCellWhithGuideClose(ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) As Boolean

        ' Mirrors the LeaveCellEventArgs overload for multi-row sheets; keep both Case lists
        ' identical.
        Select Case e.MoveStatus

            Case CType(2, GrapeCity.Win.ElTabelle.MoveStatus), CType(13, GrapeCity.Win.ElTabelle.MoveStatus), _
                 CType(99, GrapeCity.Win.ElTabelle.MoveStatus), CType(10, GrapeCity.Win.ElTabelle.MoveStatus), CType(7, GrapeCity.Win.ElTabelle.MoveStatus), _
                 CType(6, GrapeCity.Win.ElTabelle.MoveStatus), CType(-1, GrapeCity.Win.ElTabelle.MoveStatus)
                Return False
        End Select

        Return True

    End Function


    ''' <summary>
    ''' 項目ガイドの登録
    ''' </summary>
    ''' <param name="uContext"></param>
    ''' <param name="guide"></param>
    ''' <param name="komokuguidedata"></param>
    ''' <param name="kguidenum"></param>
    ''' <param name="name"></param>
    ''' <remarks></remarks>
    Friend Shared Sub AddKomokuGuide(ByVal uContext As UserContextData, ByVal guide As JalnorexGuide, ByVal komokuguidedata As CmmKomokuGuideData, ByVal kguidenum As KomokuGuideNumber, ByVal name As String)

        Dim guidedata As JalnorexGuide.GuideRowData = New JalnorexGuide.GuideRowData

        Try

            ' An empty name leaves both the dataset and the guide untouched. name must not be
            ' Nothing, because Length is read directly.
            If 0 < name.Length Then

                'コードの採番
                Dim id As Integer = GetNewKomokuGuideNumber(komokuguidedata, kguidenum)
                ' The code is one more than the highest GuideNumber for kguidenum. Example:
                ' existing 1, 2 and 5 give 6.
                guidedata.Code = id.ToString
                guidedata.Name = name
            Else
                Exit Sub
            End If

            '２階層フォームのサブフォームにて、使用するため
            '項目ガイド操作１で使用して点滅対策
            Dim KomokuGuideRow As CmmKomokuGuideData.M_CmmKomokuGuideRow
            With komokuguidedata.M_CmmKomokuGuide
                KomokuGuideRow = .NewM_CmmKomokuGuideRow
                KomokuGuideRow.JimushoID = uContext.JimushoID
                KomokuGuideRow.KomokuGuideNumber = kguidenum
                ' The guide title set earlier by InitKomokuGuide is stored as the row's guide
                ' name.
                KomokuGuideRow.KomokuGuideName = guide.GuideTitle
                ' This second call runs before the row is added, so it returns the same number as
                ' the code above, keeping the row's GuideNumber equal to the displayed Code.
                KomokuGuideRow.GuideNumber = GetNewKomokuGuideNumber(komokuguidedata, kguidenum)
                KomokuGuideRow.GuideItem = guidedata.Name
                ' Only the in-memory table changes here; nothing in this method saves it.
                .AddM_CmmKomokuGuideRow(KomokuGuideRow)
            End With

            ' The dataset row is added first, then the visible guide list, so a later existence
            ' check on this code succeeds.
            guide.AddGuideRow(guidedata)

        Catch ex As Exception
            ' Any failure from the steps above is passed on to the caller.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 項目ガイドを取得するデータテーブルの作成
    ''' </summary>
    ''' <param name="komokuguidedata">項目ガイドデータセット</param>
    ''' <param name="kguidenum">項目ガイド番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function CreateKomokuGuideDataSet(ByVal komokuguidedata As CmmKomokuGuideData, ByVal kguidenum As KomokuGuideNumber) As DataSet
        ' The four columns are added without a type, so DataTable gives them String; NarrowCode
        ' and NarrowName are always filled with empty strings.
        Dim ds As New DataSet
        ds.Tables.Add(New DataTable)
        ds.Tables(0).Columns.Add("NarrowCode")
        ds.Tables(0).Columns.Add("NarrowName")
        ds.Tables(0).Columns.Add("Code")
        ds.Tables(0).Columns.Add("Name")

        Dim wrIndex As Integer = 0
        For idx As Integer = 0 To komokuguidedata.M_CmmKomokuGuide.Count - 1
            With komokuguidedata.M_CmmKomokuGuide(idx)
                If .KomokuGuideNumber = kguidenum Then
                    ' wrIndex tracks the index of the row just appended, because idx also counts
                    ' the guide rows that were skipped.
                    ds.Tables(0).Rows.Add(ds.Tables(0).NewRow)
                    ds.Tables(0).Rows(wrIndex)("NarrowCode") = ""
                    ds.Tables(0).Rows(wrIndex)("NarrowName") = ""
                    ds.Tables(0).Rows(wrIndex)("Code") = .GuideNumber
                    ds.Tables(0).Rows(wrIndex)("Name") = .GuideItem
                    wrIndex += 1
                End If
            End With
        Next

        Return ds
    End Function

    ''' <summary>
    ''' 新規の項目ガイド番号の取得
    ''' </summary>
    ''' <param name="komokuguidedata">項目ガイドデータセット</param>
    ''' <param name="kguidenum">項目ガイド番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetNewKomokuGuideNumber(ByVal komokuguidedata As CmmKomokuGuideData, ByVal kguidenum As Integer) As Integer
        ' Starting from 0 means an empty table, or one with no rows for kguidenum, yields 1. Rows
        ' for other guide numbers are ignored.
        Dim guideno As Integer = 0

        For Each drKomokuGuide As CmmKomokuGuideData.M_CmmKomokuGuideRow In komokuguidedata.M_CmmKomokuGuide
            If drKomokuGuide.KomokuGuideNumber = kguidenum AndAlso guideno < drKomokuGuide.GuideNumber Then
                '項目ガイド番号の一番大きい番号を取得
                guideno = drKomokuGuide.GuideNumber
            End If
        Next

        '最後の番号より１を足した番号を返す
        Return guideno + 1
    End Function

    ''' <summary>
    ''' 入力項目が項目ガイドに存在するか否かの判別
    ''' </summary>
    ''' <param name="komokuguidedata">項目ガイドデータセット</param>
    ''' <param name="kguidenum">項目ガイド番号</param>
    ''' <param name="code">対象のコード</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function IsExistsKomokuGuide(ByVal komokuguidedata As CmmKomokuGuideData, ByVal kguidenum As KomokuGuideNumber, ByVal code As String) As Boolean
        Dim ds As DataSet = CreateKomokuGuideDataSet(komokuguidedata, kguidenum)
        ' Single quotes are doubled so the code can sit inside the Select filter literal. Select
        ' matches column names without regard to case, so "code" finds the Code column. Example:
        ' O'K becomes 'O''K'.
        If ds.Tables(0).Select("code='" & Replace(code, "'", "''") & "'").Length = 0 Then
            Return False
        End If

        Return True
    End Function
#End Region


#Region "都道府県コードの設定"
    ''' <summary>
    ''' 都道府県名より都道府県コードを取得
    ''' </summary>
    ''' <param name="todofukenName">都道府県名</param>
    ''' <param name="todofukenCodeData">都道府県コードデータ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function GetTodofukenCode(ByVal todofukenName As String, ByVal todofukenCodeData As CmmTodofukenCodeData) As Integer

        ' Names are compared after trimming both sides, and the first match decides. A numeric
        ' code is converted and returned; a non-numeric one returns 999. No match, or an empty
        ' table, ends with the initial 999.
        Dim eTodofukenCode As Integer = 999

        If 0 < todofukenCodeData.M_CmmTodofukenCode.Count Then
            With todofukenCodeData
                For index As Integer = 0 To .M_CmmTodofukenCode.Count - 1
                    If Trim(.M_CmmTodofukenCode(index).TodofukenName) = Trim(todofukenName) Then
                        If IsNumeric(.M_CmmTodofukenCode(index).TodofukenCode) Then
                            ' 都道府県コードが取得できた場合
                            Return CInt(.M_CmmTodofukenCode(index).TodofukenCode)
                        Else
                            ' 都道府県コードが取得できない場合
                            Return 999
                        End If
                    End If
                Next
            End With
        End If

        Return eTodofukenCode

    End Function

#End Region

#Region "制度変更年月日判定"
    ''' <summary>
    ''' 事業年度開始日が制度変更日より前であるか判定関数
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    ''' <returns>判定結果（True:事業年度開始日は制度変更前日、False:事業年度開始日は制度変更日以降）</returns>
    ''' <remarks></remarks>
    Public Function IsBeforeSeidoHenkouNendo(ByVal UserContext As UserContextData) As Boolean

        ' FromJigyoNendo is turned into text and parsed back. Blank or unparseable text returns
        ' False. Otherwise the result is True only for a date on or before the fixed cutoff below.
        Dim sJigyoFrom As String = UserContext.Komonsaki.FromJigyoNendo.ToString
        Dim [cDate] As DateTime
        ' In VB, comparing a String with Nothing is also true for an empty string, so both cases
        ' return False here.
        If sJigyoFrom = Nothing OrElse Trim(sJigyoFrom) = "" Then
            Return False
        End If

        If Not IsDate(sJigyoFrom) Then
            Return False
        End If

        [cDate] = CDate(sJigyoFrom)
        ' The comparison is inclusive, so the cutoff day itself counts as before.
        If [cDate] <= CDate("2006/03/31") Then
            Return True
        End If

        Return False

    End Function
#End Region

#Region "ValueCheck連動処理"

#Region "HTS全値チェック"
    ''' <summary>
    ''' HTS全値チェック処理呼出
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <param name="ShinkokuData"></param>
    ''' <remarks>ValueCheckコンポーネント３－Ⅱ</remarks>
    Friend Shared Sub CalcHtsAllNoLimitCheck(ByVal usercontext As UserContextData, _
                                            ByVal ShinkokuData As HtsShinkokushoInputData)

        ' The input is converted by ToDataSetShinkokushoData, sent to the gateway's CalcControl,
        ' and the result is written back into ShinkokuData by SetCalcData. The caller's object is
        ' updated in place.
        Dim lg As New HtsAllNoLimitCheckCalcLogicGW()
        Dim Ds As New DataSet

        Ds = lg.CalcControl(usercontext, _
                                ToDataSetShinkokushoData(ShinkokuData))
        SetCalcData(Ds, ShinkokuData)

        ' The returned DataSet is disposed only after SetCalcData has used it.
        Ds.Dispose()
        Ds = Nothing
        lg = Nothing
    End Sub
#End Region

#End Region

#Region "シートオブジェクトの値を取得・設定してくれる"
    ''' <summary>
    ''' シートオブジェクトの値を取得・設定してくれる
    ''' </summary>
    ''' <param name="obj">対象セル</param>
    ''' <param name="kbn">0:現在のセル 1:中途行</param>
    ''' <param name="col">中途行時の列番号</param>
    ''' <param name="row">中途行時の行番号</param>
    ''' <value>設定値</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Property SheetText(ByVal obj As Object, Optional ByVal kbn As Integer = 0, Optional ByVal col As Integer = 0, Optional ByVal row As Integer = 0) As String
        Get
            ' kbn 0 uses the active cell and kbn 1 the cell at the given position. Any other kbn,
            ' or an object that is neither sheet type, returns an empty string here and does
            ' nothing in Set.
            Dim ret As String = String.Empty

            If TypeOf obj Is JalnorexSheetEx Then
                With CType(obj, JalnorexSheetEx)
                    If kbn = 0 Then
                        ret = .ActiveCell.Text

                    ElseIf kbn = 1 Then
                        ' A single-row sheet is indexed by column, then row.
                        ret = .Item(col, row).Text

                    End If
                End With
            ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
                With CType(obj, JalnorexMultiRowSheetEx)
                    If kbn = 0 Then
                        ret = .ActiveCell.Text

                    ElseIf kbn = 1 Then
                        ' On a multi-row sheet, row picks the MRow and col the column, while the
                        ' row inside the MRow comes from the cursor. Example: row 3, col 2, cursor
                        ' inner row 1 reads cell (3, 2, 1).
                        ret = .Item(row, col, .ActivePosition.Row).Text

                    End If
                End With
            End If
            Return ret
        End Get

        Set(ByVal value As String)
            If TypeOf obj Is JalnorexSheetEx Then
                With CType(obj, JalnorexSheetEx)
                    If kbn = 0 Then
                        .ActiveCell.Text = value

                    ElseIf kbn = 1 Then
                        .Item(col, row).Text = value

                    End If
                End With
            ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
                With CType(obj, JalnorexMultiRowSheetEx)
                    If kbn = 0 Then
                        .ActiveCell.Text = value

                    ElseIf kbn = 1 Then
                        ' Writes to the same cell the getter reads, addressed the same way.
                        .Item(row, col, .ActivePosition.Row).Text = value

                    End If
                End With
            End If
        End Set
    End Property
#End Region

#Region "元号の略号を値を取得"
    ''' <summary>
    ''' 元号の略号を値を取得
    ''' </summary>
    ''' <param name="abb">略号</param>
    ''' <param name="kbn">0:正式名称 1:ナンバー</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function ConvertAbbreviation(ByVal abb As String, Optional ByVal kbn As Integer = 0) As String
        ' Walks DateUtil's era list and stops at the first entry whose Abbreviation equals abb
        ' exactly. kbn 0 returns the name and kbn 1 the era number as text. No match or another
        ' kbn returns an empty string; abb must not be Nothing.
        Dim ret As String = String.Empty
        Dim dUtil As New DateUtil

        For idx As Integer = 0 To dUtil.JapaneseEraInfoCollectionCount - 1
            If abb.Equals(dUtil.JapaneseEraInfoCollectionInfo(idx).Abbreviation) Then
                If kbn = 0 Then
                    ret = dUtil.JapaneseEraInfoCollectionInfo(idx).Name

                ElseIf kbn = 1 Then
                    ret = dUtil.JapaneseEraInfoCollectionInfo(idx).EraNumber.ToString

                End If
                Exit For
            End If
        Next

        Return ret
    End Function

#End Region

#Region "シートオブジェクトのアクティブポジションを返す"
    ''' <summary>
    ''' シートオブジェクトのアクティブポジションを返す
    ''' </summary>
    ''' <param name="obj">対象オブジェクト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function GetActivePosition(ByVal obj As Object) As MPosition

        If TypeOf obj Is JalnorexSheetEx Then
            With CType(obj, JalnorexSheetEx)
                ' A single-row sheet position is mapped into an MPosition: the sheet row becomes
                ' the MRow, the column is kept, and the inner row is 0. This lets callers treat
                ' both sheet types alike.
                Dim ePos As Position = .ActivePosition
                Return New MPosition(ePos.Row, .ActivePosition.Column, 0)
            End With
        ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
            With CType(obj, JalnorexMultiRowSheetEx)
                ' A multi-row sheet already has an MPosition, which is returned as is.
                Return .ActivePosition
            End With
        End If

    End Function
#End Region

End Class
