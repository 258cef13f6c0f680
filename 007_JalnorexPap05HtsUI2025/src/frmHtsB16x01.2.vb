' Edits a list of detail records in a spreadsheet grid, where each record takes one block of
' columns, and keeps a separate totals sheet scrolled to the same rows. Hooks from
' frmHtsTreePageBase run in this order. PageBeforeSelect validates, copies the grid into the
' dataset and recalculates. PageAfterSelect recalculates everything, reloads the grid and places
' the cursor. PageCloseAfter either restores the snapshot held in tempB16x01MeisaiData and
' tempMaxMeisaiID or drops it. F6, F7 and F8 append, insert and delete records, SF6 and SF7 move
' the visible window in steps of two, and these editing handlers set isFunctionShoriKbn while they
' change the record list.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Op = GrapeCity.Win.ElTabelle

''' <summary>
''' 申告書（建物　原価償却）の画面です
''' </summary>
''' <remarks>
''' <para>作成情報：2010/05/31</para>
''' <para>改訂情報：</para>
''' </remarks>
Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase


#Region "コンポーネント変数"

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' CType returns Nothing when HtsData is Nothing, so callers such as PageAfterSelect test for
    ''' Nothing themselves. If HtsData holds an object of another type, the cast throws an
    ''' InvalidCastException.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' B16x01機構明細クラスを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/12/02　新規作成</para>
    ''' </history>
    Private ReadOnly Property B16x01MeisaiData() As HtsB16x01MeisaiData
        Get
            ' The detail set is read from the input data on every access. After PageCloseAfter
            ' swaps the snapshot back into ShinkokushoInputData, this property returns the
            ' restored set with no further work.
            Return ShinkokushoInputData.HtsB16x01MeisaiData
        End Get
    End Property

    ''' <summary>
    ''' 最大明細ＩＤを取得、設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01　新規作成</para>
    ''' </history>
    Private Property MaxMeisaiID() As Integer
        Get
            ' Backs the highest detail ID. F6 and F8 create each new record with MaxMeisaiID + 1,
            ' and PageCloseAfter writes the field directly when it restores the snapshot.
            Return m_MaxMeisaiID
        End Get
        Set(ByVal value As Integer)
            m_MaxMeisaiID = value
        End Set
    End Property

    ''' <summary>
    ''' 選択行のデータテーブル行オブジェクトを取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01　新規作成</para>
    ''' </history>
    Private ReadOnly Property SelectB16x01MeisaiRow() As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow
        Get
            ' Row index is dataIndex plus ActivePosition.Column \ 7 (seven columns per block)
            ' using integer division. A sum outside the table makes the typed table indexer throw.
            Return ShinkokushoInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai(dataIndex + (shtGenkaShokyaku.ActivePosition.Column \ MeisaiColumnCount))
        End Get
    End Property

#End Region

#Region "ページ制御メソッド"

    ''' <summary>
    ''' 別のツリーノードを選択する前に実行します。
    ''' </summary>
    ''' <returns>True：移動前のノードに留まります</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/10/27　新規作成</para>
    ''' <para>改訂：2011/07/08　改修対応</para>
    ''' </history>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Returning True keeps the tree on this node. When the checks and the save succeed, the
        ' function reaches End Function without a Return and so yields the default False, which
        ' lets the move go ahead. A caught exception also yields False once the message has been
        ' shown.
        Try
            '入力チェック
            If (PageCheck()) Then
                ' The method stops here, before PageSave, so that input which failed the check is
                ' never copied from the grid into the dataset.
                Return True
            End If

            '一時保存
            PageSave()

            '複写貼付
            DateClearErrorBySheet(True, shtGenkaShokyaku.ActivePosition)

            'ファンクションのF9キーを使用不可にする
            SetF9KeyDisable()
        Catch ex As Exception
            ' Every handler in this form uses the same pattern: it catches the exception, shows
            ' the message built by HtsCommon.GetErrorMessage with a single OK button, and does not
            ' rethrow.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Function

    ''' <summary>
    ''' 別のツリーノードを選択した後に実行します。
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/10/27　新規作成</para>
    ''' <para>改訂：2011/12/02　基金型対応</para>
    ''' </history>
    Protected Overrides Sub PageAfterSelect()
        ' Function keys are disabled first, and F9 is enabled again only at the very end. A
        ' failure anywhere in between therefore leaves F9 in the disabled state set by
        ' PageBeforeSelect.
        Try
            'ファンクションの活性制御

            DisabledFunction()
            DisabledFunctionGuide()
            DisabledFunctionResult()

            ' AndAlso short-circuits, so each Nothing test runs before the member behind it is
            ' read. With no header record, neither the recalculation nor SetData(True) runs, and
            ' the grid keeps its current contents.
            If ShinkokushoInputData IsNot Nothing AndAlso _
               ShinkokushoInputData.HtsB16x01Data IsNot Nothing AndAlso _
               ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.Count > 0 Then

                '画面表示データの再計算
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ShinkokushoInputData)

                '画面に表示するデータ行を1に設定
                Me.SetData(True)

            End If

            ' Position takes the column first and the row second, as New Position(orgPos.Column,
            ' 1) in the F7 handler shows. A False result from CheckData therefore puts the cursor
            ' at column 1, row 4, the row that SF2 and SF3 link to the 種類 guide. Any other result,
            ' and an empty detail list, put it at column 0, row 1.
            If 0 < B16x01MeisaiData.M_HtsB16x01Meisai.Count Then
                If (Not CheckData(ShinkokushoInputData)) Then
                    '入力チェック済みの場合、
                    'データ開始行へ
                    shtGenkaShokyaku.ActivePosition = New Position(1, 4)
                Else
                    shtGenkaShokyaku.ActivePosition = New Position(0, 1)
                End If
            Else
                '入力値
                shtGenkaShokyaku.ActivePosition = New Position(0, 1)
            End If
            shtGenkaShokyaku.TopLeft = New Position(0, 0)

            ' F9 is enabled only after the data load and the cursor placement above have finished.
            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' 入力チェックを行う処理です
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' Form.Validate returns False when a Validating handler cancels. That result is turned
        ' into True here, meaning "stay on this node". A caught exception ends the function
        ' without a Return, so it yields False.
        Try
            If (Not Me.Validate()) Then
                Return True
            End If

            Return False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Function

    ''' <summary>
    ''' ページデータ保存を行う処理です
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        'データセット更新処理(画面の内容をＤＳへ)
        Me.GetData(True)

        'コントロールの計算を行う処理
        CalcControlHtsB16x01()
    End Function

    ''' <summary>
    ''' ページをクリアする処理
    ''' </summary>
    ''' <param name="isCancel">保存したデータに戻すか
    ''' <c>True</c>:保存したデータに戻す、<c>False</c>:画面状態をクリアする。</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/10/20　新規作成</para>
    ''' <para>改訂：2010/11/30</para>
    ''' </history>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' On cancel, the dataset's detail reference and the highest ID are set back to the
        ' snapshot values, and only this path calls the base method. On the other path the
        ' snapshot is dropped and tempMaxMeisaiID is set to -1, and the base method is not called.
        If (isCancel) Then
            '一時データを戻す
            Me.ShinkokushoInputData.HtsB16x01MeisaiData = Me.tempB16x01MeisaiData
            '一時最大ID戻す
            Me.m_MaxMeisaiID = Me.tempMaxMeisaiID
            MyBase.PageCloseAfter(isCancel)
        Else
            '一時データを削除する
            Me.tempB16x01MeisaiData = Nothing
            '一時最大IDを削除する
            Me.tempMaxMeisaiID = -1
        End If
    End Sub

#End Region

#Region "フォームロード"

    ''' <summary>
    ''' 画面起動時に行う処理を記述します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/10/27　新規作成</para>
    ''' <para>改訂：2011/02/14　ガイドタイトルの設定を変更</para>
    ''' </history>
    Private Sub frmHtsB16x01_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The load steps run in order: sheet key behaviour, cell controller init, the era editors
        ' with redraw paused, the guide titles, the guide observers, and the result-cell setup. An
        ' exception stops every step that follows it.
        Try


            'メモ欄をひらがなに変更
            txtBiko.ImeMode = ImeMode.Hiragana


            '(2015/08/03) Add Start
            shtGenkaShokyaku.Controller.IsFocusMoveOnEnter = False
            ' Tab moves between cells inside the sheet instead of moving focus out of the control.
            ' Enter does not move focus.
            shtGenkaShokyaku.Controller.IsCellMoveOnTab = True
            shtGenkaShokyaku.Controller.IsMoveOnTab = False

            '(2013/03/26) Add Start
            ' 行の追加、削除で変わらない行（列）のセルのコントローラーをＩＮＩＴ
            shtGenkaShokyaku.Controller.InitCell()

            '(2015/08/03) Mod Start
            'エディット設定部分
            shtGenkaShokyaku.Redraw = False

            ' A single era combo editor, sized to the width of column 0, is shared by every block.
            Dim eraEditor As SuperiorComboEditor = HtsCommon.SheetEraComboBoxEditor(shtGenkaShokyaku.Columns(0).Width)


            ' Each value of MeisaiColumnStartIndex is used as the first column of one block. In
            ' that column, rows 7 and 8 receive the shared era editor. Redraw is off during the
            ' loop, so the sheet repaints once when it is turned back on.
            For Each columnIndex As Integer In [Enum].GetValues(GetType(MeisaiColumnStartIndex))
                shtGenkaShokyaku(columnIndex, 7).Editor = eraEditor
                shtGenkaShokyaku(columnIndex, 8).Editor = eraEditor


            Next

            shtGenkaShokyaku.Redraw = True
            '(2015/08/03) Mod End

            shtGenkaShokyakuGokei.ShortCuts.Remove(Keys.F2)


            ' 種類
            guiShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(Me.UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

            ' 構造
            guiKouzou.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(Me.UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KozoB16)

            ' The observers are created after both GuideTitle values are set. Each observer is
            ' tied to this form and to one guide control.
            guiShuruiObserver = New HtsGuideObserver(Me, guiShurui)
            guiKouzouObserver = New HtsGuideObserver(Me, guiKouzou)

            '(2015/08/03) Add Start
            ' 計算結果セル　初期設定
            Me.InitResultCell()
            '(2015/08/03) Add End
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' Only the heights change: each grid becomes the panel height minus 7, and its width stays as
    ''' it is. For example, a panel 407 pixels high gives grids 400 pixels high. The IsNothing guard
    ''' covers the event arriving before either grid exists.
    ''' </summary>
    Private Sub frmHtsB16x01_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Try
            If IsNothing(dgdGenkaShokyaku) = False AndAlso IsNothing(dgdGenkaShokyakuGokei) = False Then

                dgdGenkaShokyaku.Size = New Size(dgdGenkaShokyaku.Size.Width, pnlScroll.Size.Height - 7)
                dgdGenkaShokyakuGokei.Size = New Size(dgdGenkaShokyakuGokei.Size.Width, pnlScroll.Size.Height - 7)

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' F5ファンクションキーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/12/02</para>
    ''' </history>
    Private Sub frmHtsB16x01_F5KeyDown() Handles Me.F5KeyDown
        ' F5 reads the write-only flag of the active cell and sets the opposite value, so pressing
        ' F5 twice returns the cell to its first state.
        Try
            'ファンクションのＥｎａｂｌｅ判定
            If Not MyBase.FunctionControler.F5Enabled Then
                Exit Sub
            End If

            Dim activePos As Position = shtGenkaShokyaku.ActivePosition

            ' ライトオンリーを解除する。
            Dim isCellWriteOnly As Boolean = Me.shtGenkaShokyaku.Controller.IsCellWriteOnly(New Position(activePos.Column, activePos.Row))
            Me.shtGenkaShokyaku.Controller.SetCellWriteOnly(New Position(activePos.Column, activePos.Row), Not isCellWriteOnly)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' F6ファンクションキーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01</para>
    ''' </history>
    Private Sub frmHtsB16x01_F6KeyDown() Handles Me.F6KeyDown
        ' F6 reuses the first blank record if one exists and otherwise appends a record. It then
        ' makes sure that record is in view and puts the cursor on its first column.
        Dim insertRowIndex As Integer
        Try
            'ファンクションのＥｎａｂｌｅ判定
            If (Not MyBase.FunctionControler.F6Enabled) Then
                Exit Sub
            End If

            ' Every check below runs only after KeyAction(NormalEnter) has committed the cell
            ' being edited.
            Dim isExistsKaraRow As Boolean = False  'True：空欄あり False:空欄なし

            '編集を反映
            shtGenkaShokyaku.KeyAction(Op.KeyAction.NormalEnter)


            ' 他コントロールの入力形式が正しいならエラー表示なし
            If -1 < ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                'エラー表示
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)
                ' ValidDateBySheet returns -1 when the sheet input is valid. Any larger value
                ' shows the tip at the active cell and ends the handler before any record changes.
                ' Because this exit is inside Try, Finally still runs.
                Exit Sub
            End If

            ' This raises validation for the control that has focus. Its return value is not used
            ' here.
            Me.Validate()

            ' The flag stays True while records are added and the sheet is refilled. Finally sets
            ' it back to False on every exit path, including the early ones.
            Me.isFunctionShoriKbn = True

            '空行探索処理
            For i As Integer = 0 To B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1 Step 1
                '明細が空欄かどうかを返すメソッド
                If (Me.IsBlankMeisai(B16x01MeisaiData.M_HtsB16x01Meisai(i), True)) Then
                    ' Only the first blank record is used; later blank records are left as they
                    ' are.
                    isExistsKaraRow = True
                    insertRowIndex = i
                    Exit For
                End If
            Next

            ' Drawing is paused until all the row and position changes below are done, so the
            ' sheet repaints once at the end.
            SheetRedrawChange(False)
            ' With no blank record, the new record goes at index Count and gets ID MaxMeisaiID +
            ' 1. For example, five filled records give a new record at index 5, and insertRowIndex
            ' becomes 5. SetResultRow is called with 14 as the start column index, and the scroll
            ' bar maximum is updated for the longer list.
            If isExistsKaraRow = False Then
                '明細追加処理
                CreateNewHtsB16x01MeisaiRow(B16x01MeisaiData.M_HtsB16x01Meisai.Count, Me.MaxMeisaiID + 1)

                'データ挿入行へ
                insertRowIndex = B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1

                'データを移す
                SetResultRow(14, insertRowIndex)
                SetScrollBarMaximum()
            End If

            ' The visible window covers records dataIndex to dataIndex + 2. For example, with
            ' dataIndex 3, a target of 6 is past 5 and causes a scroll, while a target of 4 is
            ' already in view and causes none.
            If insertRowIndex < dataIndex OrElse _
                dataIndex + 2 < insertRowIndex Then
                ' The scroll is requested as a ThumbPosition move to the target record index.
                Me.MoveScrollEvent(System.Windows.Forms.ScrollEventType.ThumbPosition, insertRowIndex)
            End If

            'シートの表示位置を先頭にする
            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)

            '処理後のアクティブセルの位置を指定
            shtGenkaShokyaku.ActivePosition = New Position((insertRowIndex - dataIndex) * MeisaiColumnCount, 1)

            ' The cursor column is the target's offset within the window times MeisaiColumnCount.
            ' For example, with dataIndex 3 and a target of 4, that is 1 × MeisaiColumnCount, the
            ' first column of the second block.
            SheetRedrawChange(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        Finally
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F7ファンクションキーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01</para>
    ''' <para>改訂：2010/11/30</para>
    ''' </history>
    Private Sub frmHtsB16x01_F7KeyDown() Handles Me.F7KeyDown
        ' F7 inserts a blank record in front of the record whose block holds the cursor.
        Dim insertRowCount As Integer
        Try
            'ファンクションのＥｎａｂｌｅ判定
            If (Not MyBase.FunctionControler.F7Enabled) Then
                Exit Sub
            End If

            Dim orgPos As Position
            Dim lastDataRowIndex As Integer

            ' The cursor position and the last index are captured before KeyAction(NormalEnter),
            ' which can move the active cell.
            orgPos = shtGenkaShokyaku.ActivePosition
            lastDataRowIndex = B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1

            '編集を反映
            shtGenkaShokyaku.KeyAction(Op.KeyAction.NormalEnter)

            ' 他コントロールの入力形式が正しいならエラー表示なし
            If -1 < ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                'エラー表示
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)
                Exit Sub
            End If

            Me.Validate()

            Me.isFunctionShoriKbn = True

            '挿入行数を求める
            insertRowCount = dataIndex + (orgPos.Column \ MeisaiColumnCount)

            '最後のデータ行が空欄の場合、その行を削除する
            If insertRowCount <> lastDataRowIndex AndAlso _
                IsBlankMeisai(B16x01MeisaiData.M_HtsB16x01Meisai(lastDataRowIndex), True) Then
                ' If the last record is blank and is not the target, it is removed first, so the
                ' insert keeps the count unchanged. For example, with four records where index 3
                ' is blank and the cursor is in the block of index 1, index 3 is deleted, a record
                ' is inserted at 1, and the count is four again.
                DeleteHtsB16x01MeisaiRow(lastDataRowIndex)
            End If

            '行追加を行う
            CreateNewHtsB16x01MeisaiRow(insertRowCount, _
                                        B16x01MeisaiData.M_HtsB16x01Meisai(insertRowCount).MeisaiID)

            ' The new record sits at insertRowCount and carries the MeisaiID that the record at
            ' that position had before the insert.
            SheetRedrawChange(False)

            'データを移す
            SetResultRow(GetMeisaiStartIndex(orgPos.Column), insertRowCount)

            ' SetData(False) refills the sheet from the changed list. PageAfterSelect passes True
            ' instead.
            SetData(False)

            'シートの表示位置を先頭にする
            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)

            ' The cursor returns to the same column, row 1. That block now shows the inserted
            ' blank record.
            shtGenkaShokyaku.ActivePosition = New Position(orgPos.Column, 1)

            ' The scroll bar maximum is recalculated after the insert and any removal above.
            SetScrollBarMaximum()

            SheetRedrawChange(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        Finally
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F8ファンクションキーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01</para>
    ''' </history>
    Private Sub frmHtsB16x01_F8KeyDown() Handles Me.F8KeyDown
        ' F8 deletes the record in the cursor's block and only proceeds after the user confirms
        ' with OK.
        Dim deleteRowIndex As Integer
        Try
            'ファンクションのＥｎａｂｌｅ判定
            If (Not MyBase.FunctionControler.F8Enabled) Then
                Exit Sub
            End If

            '列を削除しますか？
            If UIUtil.ShowInfomationMessage("列を削除します。", _
                                            MessageBoxButtons.OKCancel, _
                                            MessageBoxIcon.Information, _
                                            False) = Windows.Forms.DialogResult.Cancel Then
                ' Cancel leaves before the flag is set or any record is touched.
                Exit Sub
            End If

            Dim orgPos As Position

            Dim calc As HtsB16x01CalcLogicGW
            Dim calcDs As DataSet

            orgPos = shtGenkaShokyaku.ActivePosition

            ' The gateway recalculates the whole return after the delete, not only the sheet.
            calc = New HtsB16x01CalcLogicGW

            ' The flag covers the delete, the refill and the recalculation, and Finally resets it
            ' to False.
            Me.isFunctionShoriKbn = True


            '削除行を求める
            deleteRowIndex = dataIndex + (orgPos.Column \ MeisaiColumnCount)

            '行を削除する
            DeleteHtsB16x01MeisaiRow(deleteRowIndex)

            '最後に空行を付け加える
            If Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count < MaxDisplayCount Then
                ' The list is padded back up to MaxDisplayCount records, each new one getting ID
                ' MaxMeisaiID + 1. For example, with two records left and a MaxDisplayCount of 3,
                ' one record is created at index 2.
                For i As Integer = Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count To MaxDisplayCount - 1
                    CreateNewHtsB16x01MeisaiRow(i, Me.MaxMeisaiID + 1)
                Next
            End If

            'ビルドを実行
            calcDs = calc.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            ' The whole input dataset is converted to a DataSet and recalculated by the gateway.
            ' The results are then written back into ShinkokushoInputData before the sheet is
            ' refilled from it.
            HtsCommon.SetCalcData(calcDs, ShinkokushoInputData)

            '(2019/1/6) Add Start
            'エディットタイプを非表示
            shtGenkaShokyaku.EditType = Op.EditType.None
            '(2019/1/6) Add End

            '編集を反映
            shtGenkaShokyaku.KeyAction(Op.KeyAction.NormalEnter)

            ' While drawing is paused, a deleted index past the end is stepped back by one. For
            ' example, deleting index 4 from five records, with no padding, leaves four records,
            ' so 4 becomes 3. The edit type, set to None above, is set to SimpleEditAppend again
            ' only after redraw resumes.
            SheetRedrawChange(False)

            '結果行の設定(シートにデータを移す)
            'データ行数を超えている場合、レンジオーバーエラー
            If Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1 < deleteRowIndex Then
                '最終行に移動
                deleteRowIndex = deleteRowIndex - 1
            End If
            '計算結果行に設定
            SetResultRow(GetMeisaiStartIndex(orgPos.Column), _
             deleteRowIndex)

            '今は全てをシートに表示する
            Me.IsSettingData = True

            ' The window start is pulled back so the window does not run past the last record. For
            ' example, with five records, a MaxDisplayCount of 3 and dataIndex 3, 4 < 6, so
            ' dataIndex becomes 2 and the window shows 2 to 4. With dataIndex 2 the test still
            ' passes, but the value stays 2.
            If Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1 < dataIndex + MaxDisplayCount Then
                dataIndex = Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count - MaxDisplayCount
            End If

            ' Both sheets are refilled while IsSettingData is True. The flag is set back to False
            ' only after the scroll bar maximum has been updated.
            SetDataB16x01()
            Me.SetDataB16x01Meisai(False)

            'シートの表示位置を先頭にする
            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)

            ' The cursor stays in the same block column, row 1, which now shows the record that
            ' followed the deleted one.
            shtGenkaShokyaku.ActivePosition = New Position(orgPos.Column, 1)

            'セル背景色変更処理
            DateClearErrorBySheet(False, orgPos)

            ' The scroll bar maximum follows the final record count after the delete and the
            ' padding.
            SetScrollBarMaximum()

            '今は全てをシートに表示する
            Me.IsSettingData = False

            ' Drawing resumes only after the data, the window, the cursor and the cell colours are
            ' all in their final state.
            SheetRedrawChange(True)

            '(2019/1/6) Add Start
            'エディットタイプを表示
            shtGenkaShokyaku.EditType = Op.EditType.SimpleEditAppend
            '(2019/1/6) Add End

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        Finally
            ' Reset here also when the user cancels the confirmation, because that exit is inside
            ' Try.
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' SF2ファンクションキーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01</para>
    ''' </history>
    Private Sub frmHtsB16x01_SF2KeyDown() Handles Me.SF2KeyDown
        ' Row 4 pages the 種類 guide forward and row 5 pages the 構造 guide forward. On any other row
        ' the key does nothing.
        Try
            'ファンクションのＥｎａｂｌｅ判定
            If (Not MyBase.FunctionControler.SF2Enabled) Then
                Exit Sub
            End If

            If shtGenkaShokyaku.ActivePosition.Row = 4 Then
                '種類
                guiShurui.PageScroll(True)

            ElseIf shtGenkaShokyaku.ActivePosition.Row = 5 Then
                '構造
                guiKouzou.PageScroll(True)

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3ファンクションキーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01</para>
    ''' </history>
    Private Sub frmHtsB16x01_SF3KeyDown() Handles Me.SF3KeyDown
        ' This mirrors SF2 but passes False to PageScroll, using the same row 4 and row 5 mapping.
        Try
            'ファンクションのＥｎａｂｌｅ判定
            If (Not MyBase.FunctionControler.SF3Enabled) Then
                Exit Sub
            End If

            If shtGenkaShokyaku.ActivePosition.Row = 4 Then
                '種類
                guiShurui.PageScroll(False)

            ElseIf shtGenkaShokyaku.ActivePosition.Row = 5 Then
                '構造
                guiKouzou.PageScroll(False)

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6ファンクションキーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01</para>
    ''' </history>
    Private Sub frmHtsB16x01_SF6KeyDown() Handles Me.SF6KeyDown
        ' SF6 commits the edit and runs the same sheet check as F6, then moves the window two
        ' records forward from the current scroll bar value.
        Try
            'ファンクションのＥｎａｂｌｅ判定
            If (Not MyBase.FunctionControler.SF6Enabled) Then
                Exit Sub
            End If
            '編集を反映
            shtGenkaShokyaku.KeyAction(Op.KeyAction.NormalEnter)

            ' 他コントロールの入力形式が正しいならエラー表示なし
            If -1 < ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                'エラー表示
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)
                Exit Sub
            End If

            Me.Validate()

            ' For example, a scroll bar value of 4 requests position 6. The target is computed
            ' from hsbGenkaShokyaku.Value, not from dataIndex.
            MoveScrollEvent(System.Windows.Forms.ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Value + 2)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7ファンクションキーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2010/11/01</para>
    ''' </history>
    Private Sub frmHtsB16x01_SF7KeyDown() Handles Me.SF7KeyDown
        ' SF7 mirrors SF6 and moves the window two records back.
        Try
            'ファンクションのＥｎａｂｌｅ判定
            If (Not MyBase.FunctionControler.SF7Enabled) Then
                Exit Sub
            End If
            '編集を反映
            shtGenkaShokyaku.KeyAction(Op.KeyAction.NormalEnter)

            ' 他コントロールの入力形式が正しいならエラー表示なし
            If -1 < ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                'エラー表示
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)
                Exit Sub
            End If

            Me.Validate()

            ' For example, a scroll bar value of 4 requests position 2.
            MoveScrollEvent(System.Windows.Forms.ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Value - 2)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub


    ''' <summary>
    ''' 計算結果の集計行とスクロールを同期させます
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2011/06/30　初版作成</para>
    ''' </history>
    Private Sub shtGenkaShokyaku_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.Scroll
        ' Only the row is copied across. The totals sheet is always set to column 0, so it never
        ' scrolls sideways with the main sheet.
        Try
            shtGenkaShokyakuGokei.TopLeft = New Position(0, shtGenkaShokyaku.TopLeft.Row)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                   MessageBoxButtons.OK, _
                                   MessageBoxIcon.Error, _
                                   False)
        End Try
    End Sub

    ''' <summary>
    ''' 計算結果の本体行とスクロールを同期させます
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>作成：2011/06/30　初版作成</para>
    ''' </history>
    Private Sub shtGenkaShokyakuGokei_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGenkaShokyakuGokei.Scroll
        Try
            ' The main sheet keeps its own column and takes only the row from the totals sheet, so
            ' scrolling in either sheet keeps both on the same rows.
            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, shtGenkaShokyakuGokei.TopLeft.Row)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                   MessageBoxButtons.OK, _
                                   MessageBoxIcon.Error, _
                                   False)
        End Try
    End Sub

#End Region

End Class
