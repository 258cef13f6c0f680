' Ties a popup guide to the control or sheet cell it serves, and works out where focus should go
' when the guide closes. ShowGuide finds the target kind from whichever guide target is set and
' hooks that target's key and leave-cell events through the WithEvents fields. It then clears the
' movement flags and marks the guide shown. While the guide is open, the KeyDown handlers and
' Notify record Enter/Tab direction, mouse clicks and cell moves in shared flags.
' GetGuideCloseInfo turns those flags, the close kind and the selected row into a GuideResult,
' then unhooks the targets and marks the guide closed. Shared helpers build the four-column guide
' tables from item-guide master rows and submission-destination data, and AddDataKomokuGuide
' appends a new item to both the master dataset and the shown guide.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' イベント通知クラス
''' </summary>
''' <remarks>ガイド、ガイドと対象コントロールとの橋渡しをするクラス。</remarks>
<ClassVersion("10.1.0")>
Public Class HtsGuideObserver

#Region "メンバー変数"
    ''' <summary>
    ''' Flags recorded while the guide is open. The two key flags are set by the KeyDown handlers
    ''' and by Notify; the mouse and cell flags are set only by Notify. ShowGuide clears the first
    ''' five, so each opening starts from a clean state, while isShow is set by ShowGuide and
    ''' cleared by GetGuideCloseInfo.
    ''' </summary>
    Private isKeyNextControl As Boolean = False
    Private isKeyPrevControl As Boolean = False
    Private isMouseClick As Boolean = False
    Private isPrevCell As Boolean = False
    Private isNextCell As Boolean = False
    Private isShow As Boolean = False
#End Region

#Region "プロパティー"
    ''' <summary>
    ''' 親画面への参照(TreePageBase2)
    ''' </summary>
    Private ReadOnly Property ParentPage2() As TreePageBase2
        Get
            Return mParentPage2
        End Get
    End Property
    ''' <summary>
    ''' Set once by the constructor. This page's ActiveControl is read to tell which control holds
    ''' focus when a close or leave-cell event is evaluated.
    ''' </summary>
    Private mParentPage2 As TreePageBase2

    ''' <summary>
    ''' mMyGuideへの参照
    ''' </summary>
    Private ReadOnly Property MyGuide() As JalnorexGuide
        Get
            Return mMyGuide
        End Get
    End Property
    ''' <summary>
    ''' Set once by the constructor; supplies the current target, its cell position and the target's
    ''' focus state for every decision below.
    ''' </summary>
    Private WithEvents mMyGuide As JalnorexGuide

    ''' <summary>
    ''' Assigning one of these WithEvents fields attaches its Handles methods below, and assigning
    ''' Nothing detaches them, so target events are processed only between ShowGuide and
    ''' GetGuideCloseInfo.
    ''' </summary>
    Private WithEvents mTargetControl As JalnorexNumericEditor
    Private WithEvents mTargetWorkSheet As JalnorexSheetEx
    Private WithEvents mTargetMRowSheet As JalnorexMultiRowSheetEx
    Private WithEvents mTargetTextControl As JalnorexTextEditor

    ''' <summary>
    ''' ガイドをセットするコントロールの種類（排他）
    ''' </summary>
    Private Enum TargetShurui
        TargetControl
        TargetWorkSheet
        TargetMRowSheet
    End Enum

    ''' <summary>
    ''' ガイドをセットするコントロールの種類（排他）を返す
    ''' </summary>
    ''' <returns>種類を返す</returns>
    Private ReadOnly Property TargetMode() As TargetShurui
        Get

            ' Checks run in this order, so a set TargetControl wins over the sheets and a
            ' worksheet wins over a multi-row sheet. If none of the three is set, the getter ends
            ' without a Return and yields the enum's default value, TargetControl.
            If MyGuide.TargetControl IsNot Nothing Then
                Return TargetShurui.TargetControl
            ElseIf MyGuide.TargetWorkSheet IsNot Nothing Then
                Return TargetShurui.TargetWorkSheet
            ElseIf MyGuide.TargetMRowSheet IsNot Nothing Then
                Return TargetShurui.TargetMRowSheet
            End If
        End Get
    End Property

    ''' <summary>
    ''' ガイドの表示状態
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property IsGuideShow As Boolean
        Get
            Return isShow
        End Get
    End Property

    ''' <summary>
    ''' Holds the dataset the page shows in the guide. AddDisplayKomokuGuide reads the row count of
    ''' its first table to number a new entry, so it must be assigned before items are added.
    ''' </summary>
    Private m_DisplayGuideData As DataSet
    Public Property DisplayGuideData As DataSet
        Get
            Return m_DisplayGuideData
        End Get
        Set(ByVal value As DataSet)
            m_DisplayGuideData = value
        End Set
    End Property
#End Region

#Region "定数"
    ''' <summary>
    ''' Returned unchanged by GetEltaxTeishutsusakiGuidTitle.
    ''' </summary>
    Private Const EltaxTeishutsusakiGuideTitle As String = "電子申告の場合の提出先"
#End Region

    ''' <summary>
    ''' 所得の種類ガイド、税目ガイド、通貨単位ガイド表示時のフォーカスコントロール種類
    ''' </summary>
    Public Enum FocusMethod
        ''' <summary>
        ''' MouseClick has the value 0, so a GuideResult whose FocusInfo is never assigned reports
        ''' MouseClick, as when no branch of a sheet decision table matches.
        ''' </summary>
        MouseClick
        PrevControl
        NameControl
        NextControl
    End Enum

    ''' <summary>
    ''' 所得の種類ガイド、税目ガイド、通貨単位ガイド表示時の戻り値用の構造体
    ''' </summary>
    Public Structure GuideResult
        ''' <summary>
        ''' FocusInfo tells the caller where focus should go. NameSelected is True only in the
        ''' branches that also return NextControl after a normal close.
        ''' </summary>
        Public FocusInfo As FocusMethod
        Public NameSelected As Boolean
    End Structure

    ''' <summary>
    ''' 通知の種類
    ''' </summary>
    Public Enum NotifyShurui
        ''' <summary>
        ''' Each member sets exactly one flag in Notify: the two key kinds set the key flags,
        ''' MoveStatusMouseClick sets isMouseClick, and PrevCell and NextCell set the cell flags.
        ''' </summary>
        EnterOrTabKeyDown
        ShiftEnterOrTabKeyDown
        MoveStatusMouseClick
        PrevCell
        NextCell
    End Enum

    ''' <summary>
    ''' 項目ガイドの種類
    ''' </summary>
    Public Enum KomokuGuideShurui
        ''' <summary>
        ''' These numbers are compared with the KomokuGuideNumber column of the item-guide master,
        ''' so changing them changes which master rows match. 6 is not used, and the three
        ''' Japanese-named members at the end are aliases with the same values as the last three.
        ''' </summary>
        Tsuzukigara = 1
        SeihoCompany = 2
        SeihoShurui = 3
        SonpoCompany = 4
        SonpoShurui = 5
        YuchoShurui = 7
        Yakushoku = 8
        KbnAddB04 = 9       'B04区分追加、B04区分変更、B04区分解除簡略入力を含む
        KbnDiffB04 = 10
        KbnB05x01 = 11
        KamokuB11x01x02 = 12
        KamokuB15 = 13
        ShuruiB16 = 14
        KozoB16 = 15
        ShotokuShurui = 16
        Zeishumoku = 17
        TsukaTani = 18
        所得の種類項目 = ShotokuShurui
        税目項目 = Zeishumoku
        通貨単位項目 = TsukaTani
    End Enum


#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="parentpage">親画面のインスタンス</param>
    ''' <param name="guide">ガイド</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal parentpage As TreePageBase2, ByVal guide As JalnorexGuide)
        ' Keeps both references for the observer's lifetime. It then points the guide at the
        ' page's form and clears the guide's IsViewConnect and IsAddGuide settings before the
        ' guide is first shown.
        mParentPage2 = parentpage
        mMyGuide = guide

        mMyGuide.ParentForm = parentpage.ParentForm
        mMyGuide.IsViewConnect = False
        mMyGuide.IsAddGuide = False
    End Sub
#End Region

#Region "メソッド"
    ''' <summary>
    ''' ガイドを表示
    ''' </summary>
    ''' <param name="result">ガイドデータセット、ガイド対象の位置情報を含む</param>
    ''' <remarks>以下が設定された情報を渡す
    ''' ガイドデータセット、位置情報</remarks>
    Public Sub ShowGuide(ByVal result As Framework.Data.GuideResultData)


        ' Hooks the events of whichever target is set, by assigning the matching WithEvents field,
        ' before the guide appears. This lets the handlers below see key presses made while the
        ' guide is open.
        Select Case TargetMode
            Case TargetShurui.TargetControl
                InitTargetControl()

            Case TargetShurui.TargetWorkSheet
                InitTargetWorkSheet()

            Case TargetShurui.TargetMRowSheet
                InitTargetMRowSheet()

        End Select

        'プロパティー初期化
        isKeyNextControl = False
        ' Flags left from an earlier opening would otherwise steer GetGuideCloseInfo, since
        ' nothing else in this class clears them.
        isKeyPrevControl = False
        isMouseClick = False
        isPrevCell = False
        isNextCell = False

        'ガイドの開閉フラグを開にセット
        isShow = True

        'ガイドを表示
        MyGuide.DisplayGuide(result)

    End Sub

    Private Sub InitTargetControl()

        ' Only a JalnorexNumericEditor or a JalnorexTextEditor gets hooked; a target control of
        ' any other type gets no key handling from this class.
        If TypeOf MyGuide.TargetControl Is JalnorexNumericEditor Then
            mTargetControl = DirectCast(MyGuide.TargetControl, JalnorexNumericEditor)
            ' Removing the Enter, Shift+Enter, Tab and Shift+Tab shortcuts leaves the movement for
            ' these four keys to mTargetControl_KeyDown, which moves focus itself and records the
            ' direction.
            mTargetControl.Shortcuts.Remove(Keys.Enter)
            mTargetControl.Shortcuts.Remove(Keys.Shift Or Keys.Enter)
            mTargetControl.Shortcuts.Remove(Keys.Tab)
            mTargetControl.Shortcuts.Remove(Keys.Shift Or Keys.Tab)
        End If


        If TypeOf MyGuide.TargetControl Is JalnorexTextEditor Then
            mTargetTextControl = DirectCast(MyGuide.TargetControl, JalnorexTextEditor)
            ' Same four keys as for the numeric editor, left to mTargetTextControl_KeyDown.
            mTargetTextControl.Shortcuts.Remove(Keys.Enter)
            mTargetTextControl.Shortcuts.Remove(Keys.Shift Or Keys.Enter)
            mTargetTextControl.Shortcuts.Remove(Keys.Tab)
            mTargetTextControl.Shortcuts.Remove(Keys.Shift Or Keys.Tab)
        End If
    End Sub


    Private Sub InitTargetWorkSheet()

        If TypeOf MyGuide.TargetWorkSheet Is JalnorexSheetEx Then
            mTargetWorkSheet = DirectCast(MyGuide.TargetWorkSheet, JalnorexSheetEx)
            ' The sheet loses the same four shortcuts, so mTargetWorkSheet_KeyDown can record the
            ' direction and move the cell through KeyAction.
            mTargetWorkSheet.ShortCuts.Remove(Keys.Enter)
            mTargetWorkSheet.ShortCuts.Remove(Keys.Shift Or Keys.Enter)
            mTargetWorkSheet.ShortCuts.Remove(Keys.Tab)
            mTargetWorkSheet.ShortCuts.Remove(Keys.Shift Or Keys.Tab)
        End If
    End Sub


    Private Sub InitTargetMRowSheet()
        If TypeOf MyGuide.TargetMRowSheet Is JalnorexMultiRowSheetEx Then
            mTargetMRowSheet = DirectCast(MyGuide.TargetMRowSheet, JalnorexMultiRowSheetEx)
            ' Same four shortcuts removed, leaving them to mTargetMRowSheet_KeyDown.
            mTargetMRowSheet.Shortcuts.Remove(Keys.Enter)
            mTargetMRowSheet.Shortcuts.Remove(Keys.Shift Or Keys.Enter)
            mTargetMRowSheet.Shortcuts.Remove(Keys.Tab)
            mTargetMRowSheet.Shortcuts.Remove(Keys.Shift Or Keys.Tab)
        End If
    End Sub


    ''' <summary>
    ''' ターゲットがコントロールの場合のキーダウンイベント
    ''' </summary>
    ''' <param name="sender">フォーカスを持つコントロール</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mTargetControl_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mTargetControl.KeyDown

        ' Guards the cast below; a sender of another type is ignored.
        If Not TypeOf sender Is JalnorexNumericEditor Then
            Return
        End If
        Dim control As JalnorexNumericEditor
        control = DirectCast(sender, JalnorexNumericEditor)

        ' Plain Enter or Tab records a forward move and focuses the next control in the parent's
        ' tab order. GetNextControl can return Nothing at the end of that order; then focus stays
        ' put, but the flag is still set.
        If (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) AndAlso e.Shift = False Then
            'Enterキー、Tabキー、Shift+Tabキーでのフォーカス移動を管理 
            isKeyNextControl = True
            Dim nextControl As Control = control.Parent.GetNextControl(control, True)
            If nextControl IsNot Nothing Then nextControl.Focus()
            ' Marking the key handled stops the editor from processing it again after focus has
            ' moved.
            e.Handled = True

        ElseIf (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) AndAlso e.Shift = True Then
            'Enterキー、Tabキー、Shift+Tabキーでのフォーカス移動を管理 
            isKeyPrevControl = True
            ' With Shift held, the same keys record a backward move and focus the previous control
            ' in tab order.
            Dim prevControl As Control = control.Parent.GetNextControl(control, False)
            If prevControl IsNot Nothing Then prevControl.Focus()
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' ターゲットがテキストエディタの場合のキーダウンイベント
    ''' </summary>
    ''' <param name="sender">フォーカスを持つコントロール</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mTargetTextControl_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mTargetTextControl.KeyDown

        If Not TypeOf sender Is JalnorexTextEditor Then
            Return
        End If
        Dim control As JalnorexTextEditor
        control = DirectCast(sender, JalnorexTextEditor)

        ' Same logic as the numeric-editor handler: forward on Enter or Tab, backward with Shift,
        ' and the key marked handled in both cases.
        If (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) AndAlso e.Shift = False Then
            'Enterキー、Tabキー、Shift+Tabキーでのフォーカス移動を管理 
            isKeyNextControl = True
            Dim nextControl As Control = control.Parent.GetNextControl(control, True)
            If nextControl IsNot Nothing Then nextControl.Focus()
            e.Handled = True

        ElseIf (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) AndAlso e.Shift = True Then
            'Enterキー、Tabキー、Shift+Tabキーでのフォーカス移動を管理 
            isKeyPrevControl = True
            Dim prevControl As Control = control.Parent.GetNextControl(control, False)
            If prevControl IsNot Nothing Then prevControl.Focus()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' ターゲットがワークシートの場合のキーダウンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mTargetWorkSheet_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mTargetWorkSheet.KeyDown

        If Not TypeOf sender Is JalnorexSheetEx Then
            Return
        End If

        ' A key already handled by an earlier handler is left alone, so its move is not repeated.
        If e.Handled Then
            Return
        End If

        Dim sheet As JalnorexSheetEx
        Dim control As GrapeCity.Win.ElTabelle.Editors.NumberEditor
        sheet = DirectCast(sender, JalnorexSheetEx)

        ' Only the cell the guide was opened for reacts. For example, with TargetWorkSheetPosition
        ' at row 3, column 2, Enter pressed in row 3, column 4 passes through untouched.
        If sheet.ActivePosition.Row = MyGuide.TargetWorkSheetPosition.Row Then
            If sheet.ActivePosition.Column = MyGuide.TargetWorkSheetPosition.Column Then
                control = DirectCast(sheet.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)

                If (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) AndAlso e.Shift = False Then
                    'Enterキー、Tabキー、Shift+Tabキーでのフォーカス移動を管理 
                    isKeyNextControl = True
                    ' The flag is set before the move so that mTargetWorkSheet_LeaveCell, which
                    ' tests it, sees it during any cell change that follows.
                    sheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveNext)
                    e.Handled = True
                ElseIf (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) AndAlso e.Shift = True Then
                    'Enterキー、Tabキー、Shift+Tabキーでのフォーカス移動を管理 
                    isKeyPrevControl = True
                    sheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MovePrevious)
                    e.Handled = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' ワークシート離脱のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mTargetWorkSheet_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles mTargetWorkSheet.LeaveCell

        ' Reacts only while this sheet is the page's active control, compared by Name.
        If ParentPage2.ActiveControl.Name <> DirectCast(sender, JalnorexSheetEx).Name Then
            Return
        End If

        ' Once Enter or Tab has been recorded, a move to the next or previous cell is replaced by
        ' the current active position, so the active cell stays where it is. Other move kinds keep
        ' their new position.
        If isKeyNextControl = True Or isKeyPrevControl = True Then
            If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.NextCell Or _
                e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.PreviousCell Then
                Dim sheet As JalnorexSheetEx
                sheet = DirectCast(sender, JalnorexSheetEx)
                ' Position takes the column first, then the row.
                e.NewPosition = New GrapeCity.Win.ElTabelle.Position(sheet.ActivePosition.Column, sheet.ActivePosition.Row)
            End If
        End If

    End Sub

    ''' <summary>
    ''' ターゲットがMRowワークシートの場合のキーダウンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mTargetMRowSheet_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mTargetMRowSheet.KeyDown
        If Not TypeOf sender Is JalnorexMultiRowSheetEx Then
            Return
        End If

        ' A key already handled elsewhere is ignored, as in the worksheet handler.
        If e.Handled Then
            Return
        End If

        Dim sheet As JalnorexMultiRowSheetEx
        Dim control As GrapeCity.Win.ElTabelle.Editors.NumberEditor
        sheet = DirectCast(sender, JalnorexMultiRowSheetEx)

        '現在の行・列・MRow and 移動先の行・列・MRowの比較
        If sheet.ActivePosition.Row = MyGuide.TargetMRowSheetPosition.Row Then
            ' All three coordinates, row, column and multi-row index, must match
            ' TargetMRowSheetPosition before the keys are handled.
            If sheet.ActivePosition.Column = MyGuide.TargetMRowSheetPosition.Column Then
                If sheet.ActivePosition.MRow = MyGuide.TargetMRowSheetPosition.MRow Then
                    control = DirectCast(sheet.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)

                    If (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) AndAlso e.Shift = False Then
                        'Enterキー、Tabキー押下時ガイドを閉じる
                        isKeyNextControl = True
                        ' MoveNextRow and MovePreviousRow are the multi-row sheet's forward and
                        ' backward actions. The flag is set first so the leave-cell handler can
                        ' see it.
                        sheet.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MoveNextRow)
                        e.Handled = True

                    ElseIf (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) AndAlso e.Shift = True Then
                        'Enterキー、Tabキー、Shiftキー押下時ガイドを閉じる
                        isKeyPrevControl = True
                        sheet.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MovePreviousRow)
                        e.Handled = True
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' MRowワークシート離脱のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mTargetMRowSheet_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles mTargetMRowSheet.LeaveCell

        ' Reacts only while this multi-row sheet is the page's active control, compared by Name.
        If ParentPage2.ActiveControl.Name <> DirectCast(sender, JalnorexMultiRowSheetEx).Name Then
            Return
        End If

        If isKeyNextControl = True Or isKeyPrevControl = True Then
            If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.NextCell Or _
                e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.PreviousCell Then
                Dim sheet As JalnorexMultiRowSheetEx
                sheet = DirectCast(sender, JalnorexMultiRowSheetEx)
                ' MPosition takes MRow, column and row in that order, rebuilt from the current
                ' active position so the active cell does not change.
                e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(sheet.ActivePosition.MRow, sheet.ActivePosition.Column, sheet.ActivePosition.Row)
            End If
        End If

    End Sub


    ''' <summary>
    ''' ガイドを閉じる際にフォーカス戻り先と選択の有無を伝える
    ''' </summary>
    ''' <param name="SelectData">選択された行のデータ</param>
    ''' <param name="IsOKClose">通常（ダブルクリック、Enterキー押下、OKクリック）で閉じる場合はTrue
    ''' Tab、ShiftTabキーキャンセルの場合はTrue
    ''' タイトルバークリック、ESCキー、Xクリックで閉じる場合はFalse</param>
    ''' <returns>フォーカス戻り先と選択の有無</returns>
    ''' <remarks>マウスでのクリックによる移動はEventArgsでは区別がつかないため、
    ''' NotifyのNotifyShurui.MoveStatusMouseClickを使用する。
    ''' </remarks>
    Public Function GetGuideCloseInfo(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) As GuideResult

        ' The per-kind function runs before the targets are unhooked and isShow is cleared. The
        ' sheet variants return MouseClick at once when isShow is already False, so a second call
        ' for the same opening gets that answer.
        Dim result As New GuideResult

        '戻り値設定処理はメソッドを分ける
        Select Case TargetMode
            Case TargetShurui.TargetControl
                result = GetGuideCloseInfoTargetControl(SelectData, IsOKClose)

            Case TargetShurui.TargetWorkSheet
                result = GetGuideCloseInfoTargetWorkSheet(SelectData, IsOKClose)

            Case TargetShurui.TargetMRowSheet
                result = GetGuideCloseInfoTargetMRowSheet(SelectData, IsOKClose)
        End Select

        'メンバ変数のクリア
        mTargetControl = Nothing
        ' Assigning Nothing detaches the Handles methods, so the targets' keys no longer reach
        ' this class until the next ShowGuide.
        mTargetTextControl = Nothing
        mTargetWorkSheet = Nothing
        mTargetMRowSheet = Nothing

        'ガイドの開閉フラグを閉にセット
        isShow = False

        Return result

    End Function

    ''' <summary>
    ''' ターゲットがコントロールの場合
    ''' </summary>
    ''' <param name="SelectData">選択された行のデータ</param>
    ''' <param name="IsOKClose">通常（ダブルクリック、Enterキー押下、OKクリック）で閉じる場合はTrue
    ''' Tab、ShiftTabキーキャンセルの場合はTrue
    ''' タイトルバークリック、ESCキー、Xクリックで閉じる場合はFalse</param>
    ''' <returns></returns>
    Private Function GetGuideCloseInfoTargetControl(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) As GuideResult

        Dim ControlName As String
        Dim result As New GuideResult
        Dim currentControlName As Control
        ' ActiveControl can be Nothing once focus has left the page's controls. The name then
        ' falls back to an empty string, which differs from any non-empty target name.
        currentControlName = ParentPage2.ActiveControl


        'ガイドフォーカスは外れている場合(CurrentControlNameはNothingになる場合がある)
        '現在アクティブなコントロール名を格納
        If currentControlName IsNot Nothing Then
            ControlName = currentControlName.Name
        Else
            ControlName = ""
        End If

        ' Branches are tried in order and the key flags come first, so a Tab or Enter recorded
        ' while the guide was open decides the result before the selection is looked at. For
        ' example, IsOKClose True with isKeyNextControl set gives NextControl with NameSelected
        ' True even when SelectData.Code is Nothing.
        If IsOKClose = True AndAlso _
            isKeyNextControl = True Then
            '1　isKeyNextControlを参照
            result.FocusInfo = FocusMethod.NextControl
            result.NameSelected = True
        ElseIf IsOKClose = True AndAlso _
             isKeyPrevControl = True Then
            '2　isKeyPrevControlを参照
            result.FocusInfo = FocusMethod.PrevControl
            ' A backward key move gives PrevControl whether or not the close was normal, and never
            ' reports a selection.
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
             isKeyNextControl = True Then
            '3　isKeyNextControlを参照
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
             isKeyPrevControl = True Then
            '4　isKeyPrevControlを参照
            result.FocusInfo = FocusMethod.PrevControl
            result.NameSelected = False
        ElseIf IsOKClose = True AndAlso _
             (SelectData.Code IsNot Nothing) AndAlso _
             (MyGuide.TargetControl.Focused = True) Then

            ' 5　正常選択、かつターゲットコントロールがフォーカスあり、かつガイドクローズのトリガが
            'ダブルクリック,Enter, OKボタン押下等の場合
            result.FocusInfo = FocusMethod.NextControl
            ' Reached only when no key flag is set; a selected code alone gives NextControl only
            ' if the target control still has focus.
            result.NameSelected = True

        ElseIf IsOKClose = False AndAlso _
             (SelectData.Code IsNot Nothing) AndAlso _
             (MyGuide.TargetControl.Focused = True) Then

            '6　正常選択、かつターゲットコントロールがフォーカスあり、かつガイドクローズが
            'タイトルバークリック、ESC押下、×クリック等の場合
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
             SelectData.Code Is Nothing AndAlso _
             MyGuide.TargetControl.Focused Then
            '5イレギュラー　ESCなどでガイドを閉じた場合（コントロールがフォーカスを持っていればOK）
            'ESCなどでガイドを閉じた場合、選択されていても値がない状態の場合がある。

            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False


        ElseIf IsOKClose = False AndAlso _
            ControlName = MyGuide.TargetControl.Name Then
            '7  ガイドクローズのトリガがタイトルバークリック、ESC押下等、かつ
            'ActiveControl.NameとMyGuide.TargetControl.Nameが一致、すなわち選択項目がターゲットコントロールである場合
            result.FocusInfo = FocusMethod.NameControl
            ' Reached when the close was not normal, no key flag is set and the target lacks
            ' focus, but the page's active control still carries the target's name.
            result.NameSelected = False
        Else
            '8　マウスクリックでの移動
            result.FocusInfo = FocusMethod.MouseClick
            ' Every other case is treated as a mouse move with no selection. One example is a
            ' normal close with a selected code while another control has focus.
            result.NameSelected = False
        End If

        Return result

    End Function

    ''' <summary>
    ''' ターゲットがワークシートの場合
    ''' </summary>
    ''' <param name="SelectData">選択された行のデータ</param>
    ''' <param name="IsOKClose">通常（ダブルクリック、Enterキー押下、OKクリック）で閉じる場合はTrue
    ''' Tab、ShiftTabキーキャンセルの場合はTrue
    ''' タイトルバークリック、ESCキー、最小化ボタンで閉じる場合はFalse</param>
    ''' <returns></returns>
    Private Function GetGuideCloseInfoTargetWorkSheet(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) As GuideResult

        Dim ControlName As String
        Dim result As New GuideResult

        ' A guide already closed short-circuits to MouseClick; GetGuideCloseInfo clears isShow
        ' only after this function returns.
        If isShow = False Then
            '1　ガイドは開いていない場合
            result.FocusInfo = FocusMethod.MouseClick
            result.NameSelected = False
            Return result
        End If

        '現在アクティブなコントロール名を格納
        If ParentPage2.ActiveControl Is Nothing Then
            ControlName = ""
        Else
            ' Falls back to an empty name when no control is active, so the name test below fails
            ' and the result is MouseClick.
            ControlName = ParentPage2.ActiveControl.Name
        End If


        'さらにマウスクリックではない場合(IsMouseClickはマウスクリックの場合True）
        If isMouseClick = False AndAlso _
            Not isPrevCell AndAlso _
            Not isNextCell AndAlso _
            ControlName = MyGuide.TargetWorkSheet.Name Then
            'ワークシートでOkClose(w Tab or shift Tab）の場合特別な処理へ
        Else
            ' マウスクリックによる移動の場合
            result.FocusInfo = FocusMethod.MouseClick
            ' Any mouse click or cell move sent through Notify, or focus on a control other than
            ' this sheet, ends the evaluation here with MouseClick, before the key flags are
            ' looked at.
            result.NameSelected = False
            Return result
        End If

        ' Same precedence as for a plain control: key flags first, then the selection. For
        ' example, IsOKClose False with isKeyPrevControl set gives PrevControl.
        If IsOKClose = True AndAlso _
            isKeyNextControl = True Then
            '3　Tabキー、またはEnterキーによるクローズの場合
            result.FocusInfo = FocusMethod.NextControl
            result.NameSelected = True
        ElseIf IsOKClose = True AndAlso _
             isKeyPrevControl = True Then
            '4　ShiftTabキー、またはShiftEnterキーによるクローズの場合
            result.FocusInfo = FocusMethod.PrevControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
             isKeyNextControl = True Then
            '5　isKeyNextControl が True のままOKClose以外で閉じられた場合
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
             isKeyPrevControl = True Then
            '6　isKeyPrevControl が True のままOKClose以外で閉じられた場合
            result.FocusInfo = FocusMethod.PrevControl
            result.NameSelected = False
        ElseIf IsOKClose = True AndAlso _
            SelectData.Code IsNot Nothing Then
            '7　OKCloseかつ正常選択の場合
            'ガイド選択中にスクロールバークリックスクロールしてからダブルクリックはこのケース
            result.FocusInfo = FocusMethod.NextControl
            ' Unlike the plain-control variant, a selected code decides cases 7 and 8 without
            ' checking whether the sheet has focus.
            result.NameSelected = True
        ElseIf IsOKClose = False AndAlso _
            SelectData.Code IsNot Nothing Then
            '8　OKClose以外かつ正常選択の場合
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
            SelectData.Code Is Nothing AndAlso _
            MyGuide.TargetWorkSheet.Focused = True AndAlso _
            isMouseClick = False Then
            '9　ESCボタンによる閉じるの場合
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
            MyGuide.TargetWorkSheet.Focused = False Then
            '10　マウスでセルの外を押す等の選択解除の場合
            '前処理でisMouseClickが先に処理されるので、通常ここまで処理は来ないはず。
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        End If

        ' If no branch matched, for example IsOKClose True with no key flags and no code, result
        ' keeps its defaults: MouseClick and NameSelected False.
        Return result
    End Function

    ''' <summary>
    ''' ターゲットがmRowワークシートの場合
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <param name="IsOKClose"></param>
    ''' <returns></returns>
    Private Function GetGuideCloseInfoTargetMRowSheet(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) As GuideResult

        Dim ControlName As String
        Dim result As New GuideResult

        ' Mirrors the worksheet variant step by step, using TargetMRowSheet in place of
        ' TargetWorkSheet.
        If isShow = False Then
            '1　ガイドは開いていない場合
            result.FocusInfo = FocusMethod.MouseClick
            result.NameSelected = False
            Return result
        End If

        '現在アクティブなコントロール名を格納
        If ParentPage2.ActiveControl Is Nothing Then
            ControlName = ""
        Else
            ControlName = ParentPage2.ActiveControl.Name
        End If


        'さらにマウスクリックではない場合(IsMouseClickはマウスクリックの場合True）
        If isMouseClick = False AndAlso _
            Not isPrevCell AndAlso _
            Not isNextCell AndAlso _
            ControlName = MyGuide.TargetMRowSheet.Name Then
            'ワークシートでOkClose(w Tab or shift Tab）の場合特別な処理へ
        Else
            ' マウスクリックによる移動の場合
            result.FocusInfo = FocusMethod.MouseClick
            result.NameSelected = False
            Return result
        End If

        If IsOKClose = True AndAlso _
            isKeyNextControl = True Then
            '3　Tabキー、またはEnterキーによるクローズの場合
            result.FocusInfo = FocusMethod.NextControl
            result.NameSelected = True
        ElseIf IsOKClose = True AndAlso _
             isKeyPrevControl = True Then
            '4　ShiftTabキー、またはShiftEnterキーによるクローズの場合
            result.FocusInfo = FocusMethod.PrevControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
             isKeyNextControl = True Then
            '5　isKeyNextControl が True のままOKClose以外で閉じられた場合
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
             isKeyPrevControl = True Then
            '6　isKeyPrevControl が True のままOKClose以外で閉じられた場合
            result.FocusInfo = FocusMethod.PrevControl
            result.NameSelected = False
        ElseIf IsOKClose = True AndAlso _
            SelectData.Code IsNot Nothing Then
            '7　OKCloseかつ正常選択の場合
            'ガイド選択中にスクロールバークリックスクロールしてからダブルクリックはこのケース
            result.FocusInfo = FocusMethod.NextControl
            result.NameSelected = True
        ElseIf IsOKClose = False AndAlso _
            SelectData.Code IsNot Nothing Then
            '8　OKClose以外かつ正常選択の場合
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
            SelectData.Code Is Nothing AndAlso _
            MyGuide.TargetMRowSheet.Focused = True AndAlso _
            isMouseClick = False Then
            '9　ESCボタンによる閉じるの場合
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        ElseIf IsOKClose = False AndAlso _
            MyGuide.TargetMRowSheet.Focused = False Then
            '10　マウスでセルの外を押す等の選択解除の場合
            '前処理でisMouseClickが先に処理されるので、通常ここまで処理は来ないはず。
            result.FocusInfo = FocusMethod.NameControl
            result.NameSelected = False
        End If


        ' As in the worksheet variant, a combination that matches no branch returns the default
        ' MouseClick result.
        Return result


    End Function


    ''' <summary>
    ''' ガイドの変更通知を受け取る
    ''' </summary>
    ''' <param name="info">通知の型</param>
    ''' <remarks></remarks>
    Public Sub Notify(ByVal info As NotifyShurui)

        ' Only sets flags and never clears them, so several notifications within one opening
        ' accumulate until ShowGuide resets them at the next opening.
        Select Case info
            Case NotifyShurui.EnterOrTabKeyDown
                isKeyNextControl = True
            Case NotifyShurui.ShiftEnterOrTabKeyDown
                isKeyPrevControl = True
            Case NotifyShurui.MoveStatusMouseClick
                isMouseClick = True
            Case NotifyShurui.PrevCell
                isPrevCell = True
            Case NotifyShurui.NextCell
                isNextCell = True
        End Select
    End Sub

    ''' <summary>
    ''' 項目ガイドのデータセットを作成
    ''' </summary>
    ''' <param name="komokuguidedata">項目ガイドデータセット</param>
    ''' <param name="kguidenum"></param>
    ''' <returns></returns>
    Public Shared Function CreateKomokuGuideDataSet(komokuguidedata As CmmKomokuGuideData, kguidenum As KomokuGuideShurui) As DataSet
        Dim guidedt As DataSet
        Dim k As Integer
        Dim m As Integer

        'ガイドデータセットを用意する
        guidedt = New DataSet
        ' Columns are added by name only, so all four hold strings. The NarrowCode, NarrowName,
        ' Code, Name layout is the same one CreateEltaxTeishutsusakiGuideData builds.
        guidedt.Tables.Add(New DataTable)
        guidedt.Tables(0).Columns.Add("NarrowCode")
        guidedt.Tables(0).Columns.Add("NarrowName")
        guidedt.Tables(0).Columns.Add("Code")
        guidedt.Tables(0).Columns.Add("Name")

        k = 0
        ' Rows are scanned in table order and copied only for the requested kind, so the output
        ' keeps the master's order. With no matching rows, the table has its columns but no rows.
        For m = 0 To komokuguidedata.M_CmmKomokuGuide.Count - 1

            Dim drow As CmmKomokuGuideData.M_CmmKomokuGuideRow

            drow = komokuguidedata.M_CmmKomokuGuide(m)

            ' 対象ガイドの情報行の場合のみ追加
            If drow.KomokuGuideNumber = kguidenum Then
                'ガイド表示用データセットの作成
                guidedt.Tables(0).Rows.Add(guidedt.Tables(0).NewRow)
                ' k equals the index of the row just added, since rows are added only inside this
                ' loop. NarrowCode and NarrowName stay empty for item guides.
                guidedt.Tables(0).Rows(k)("NarrowCode") = ""
                guidedt.Tables(0).Rows(k)("NarrowName") = ""
                ' GuideNumber becomes the code and GuideItem the shown name.
                guidedt.Tables(0).Rows(k)("Code") = drow.GuideNumber
                guidedt.Tables(0).Rows(k)("Name") = drow.GuideItem
                k = k + 1
            End If

            drow = Nothing

        Next

        Return guidedt
    End Function

    ''' <summary>
    ''' 項目ガイドのタイトル文字列を返す
    ''' </summary>
    ''' <param name="user">ユーザコンテキスト</param>
    ''' <param name="komokuguidedata">項目ガイドデータセット</param>
    ''' <param name="shurui">項目ガイドの種別</param>
    ''' <returns>タイトル文字列</returns>
    Public Shared Function GetKomokuGuideTitle(user As UserContextData, komokuguidedata As CmmKomokuGuideData, shurui As KomokuGuideShurui) As String
        Dim row As CmmKomokuGuideData.M_CmmKomokuGuideRow

        ' Looks the row up by JimushoID, kind and guide number 1, so the title comes from the
        ' first entry of that kind for the user's JimushoID. An empty string is returned when that
        ' row is missing.
        row = komokuguidedata.M_CmmKomokuGuide.FindByJimushoIDKomokuGuideNumberGuideNumber(user.JimushoID, shurui, 1)
        If Not row Is Nothing Then
            Return row.KomokuGuideName
        End If

        Return ""

    End Function

    ''' <summary>
    ''' 電子申告の場合の提出先ガイドのデータセットを作成する
    ''' </summary>
    ''' <param name="seimokuData">滞納者税目情報</param>
    ''' <param name="kanriData">税務管理情報（電子申告の場合の提出先）</param>
    ''' <param name="zeimokuKbn">データセットに表示する税目区分</param>
    ''' <param name="todofukenCode">都道府県コード</param>
    ''' <returns>電子申告の場合の提出先データセット</returns>
    Public Shared Function CreateEltaxTeishutsusakiGuideData(seimokuData As DssELtaxNozeishaZeimokuInfoData, kanriData As DssELtaxZeimuJimushoData, zeimokuKbn As String, todofukenCode As String) As DataSet
        Dim eltaxTeishutsusakiGuideData As DataSet
        Dim rowIndex As Integer
        eltaxTeishutsusakiGuideData = New DataSet
        eltaxTeishutsusakiGuideData.Tables.Add(New DataTable)
        eltaxTeishutsusakiGuideData.Tables(0).Columns.Add("NarrowCode")
        eltaxTeishutsusakiGuideData.Tables(0).Columns.Add("NarrowName")
        eltaxTeishutsusakiGuideData.Tables(0).Columns.Add("Code")
        eltaxTeishutsusakiGuideData.Tables(0).Columns.Add("Name")

        rowIndex = 0
        With eltaxTeishutsusakiGuideData.Tables(0)
            .Rows.Add(eltaxTeishutsusakiGuideData.Tables(0).NewRow)
            .Rows(rowIndex)("NarrowCode") = ""
            .Rows(rowIndex)("NarrowName") = ""
            .Rows(rowIndex)("Code") = ""
            .Rows(rowIndex)("Name") = ""
        End With
        If todofukenCode = "" Then
            Return eltaxTeishutsusakiGuideData
        Else
            ' rowIndex now points past the blank row and tracks the index of each row added below.
            rowIndex = rowIndex + 1
        End If

        Dim select_str As String
        Dim rows As DataRow()
        Dim MapData As DataRow
        Dim ToriatsukaiShichoName As String

        'データ絞込
        select_str = String.Format("ZeimokuKbn='{0}' AND ChihoKokyoCode LIKE '{1}%'", zeimokuKbn, todofukenCode)
        rows = seimokuData.M_DssELtaxNozeishaZeimokuInfo.Select(select_str, "ChihoKokyoCode ,ZeimuJimushoCode")
        '選択データ反映
        For I As Integer = 0 To rows.Length - 1
            MapData = rows(I)

            ' Each match is looked up in kanriData by the same ZeimokuKbn and both codes. A match
            ' with no name there is skipped, so the guide lists only destinations that have a
            ' name.
            ToriatsukaiShichoName = GetEltaxTeishutsusakiName(kanriData, _
                                                              zeimokuKbn, _
                                                              NStr(MapData("ChihoKokyoCode")), _
                                                              NStr(MapData("ZeimuJimushoCode")))

            If ToriatsukaiShichoName <> "" Then
                eltaxTeishutsusakiGuideData.Tables(0).Rows.Add(eltaxTeishutsusakiGuideData.Tables(0).NewRow)
                eltaxTeishutsusakiGuideData.Tables(0).Rows(rowIndex)("NarrowName") = ""
                ' Code carries ChihoKokyoCode and NarrowCode carries ZeimuJimushoCode, so the pair
                ' together identifies the row the user picks.
                eltaxTeishutsusakiGuideData.Tables(0).Rows(rowIndex)("Code") = NStr(MapData("ChihoKokyoCode"))
                eltaxTeishutsusakiGuideData.Tables(0).Rows(rowIndex)("Name") = ToriatsukaiShichoName
                eltaxTeishutsusakiGuideData.Tables(0).Rows(rowIndex)("NarrowCode") = NStr(MapData("ZeimuJimushoCode"))
                rowIndex = rowIndex + 1
            End If
            MapData = Nothing
        Next

        Return eltaxTeishutsusakiGuideData
    End Function

    ''' <summary>
    ''' 電子申告の場合の提出先ガイドタイトルを取得する
    ''' </summary>
    ''' <returns>電子申告の場合の提出先ガイドタイトル</returns>
    Public Shared Function GetEltaxTeishutsusakiGuidTitle() As String
        Return EltaxTeishutsusakiGuideTitle
    End Function

    ''' <summary>
    ''' 電子申告の場合の提出先名称を取得する
    ''' </summary>
    ''' <param name="kanriData">税務管理情報</param>
    ''' <param name="zeimokuKbn">税目区分</param>
    ''' <param name="chihoKokyoCode">地方公共団体コード</param>
    ''' <param name="zeimujimushocode">税務事務所コード</param>
    ''' <returns>電子申告の場合の提出先</returns>
    Public Shared Function GetEltaxTeishutsusakiName(kanriData As DssELtaxZeimuJimushoData, zeimokuKbn As String, chihoKokyoCode As String, zeimujimushocode As String) As String
        Dim selectCond As New Text.StringBuilder
        Dim kanriRecords() As DataRow
        Dim toriatsukaiShichoName As String

        'キーを指定してデータ取得
        selectCond.Append(String.Format("ZeimokuKbn = '{0}'", zeimokuKbn))
        selectCond.Append(" AND ")
        selectCond.Append(String.Format("ChihoKokyoCode = '{0}'", chihoKokyoCode))
        selectCond.Append(" AND ")
        selectCond.Append(String.Format("ZeimuJimushoCode = '{0}'", zeimujimushocode))

        ' Needs an exact match on all three values. When several records match, only the first
        ' one's ToriatsukaiShichoName is used; no match gives an empty string, which
        ' CreateEltaxTeishutsusakiGuideData treats as a row to skip.
        kanriRecords = kanriData.M_DssELtaxZeimuJimusho.Select(selectCond.ToString)
        toriatsukaiShichoName = ""
        If kanriRecords.Length > 0 Then
            toriatsukaiShichoName = NStr(kanriRecords(0)("ToriatsukaiShichoName"))
        End If

        Return toriatsukaiShichoName

    End Function

    ''' <summary>
    ''' 項目ガイドに項目を追加する
    ''' </summary>
    ''' <param name="ds">項目ガイドデータセット</param>
    ''' <param name="komokuguideNo">項目ガイドの項目ガイド種別</param>
    ''' <param name="addText">追加する項目ガイドテキスト</param>
    ''' <remarks>追加する項目ガイドの項目ガイドマスタコードは現存する最大番号の翌番号とする</remarks>
    Friend Sub AddDataKomokuGuide(ds As CmmKomokuGuideData, komokuguideNo As HtsGuideObserver.KomokuGuideShurui, addText As String)

        ' Only these three kinds can be extended; any other kind leaves both datasets unchanged.
        ' The master row is added before the display row, and each derives its code on its own.
        Select Case komokuguideNo
            Case HtsGuideObserver.KomokuGuideShurui.ShotokuShurui,
                    HtsGuideObserver.KomokuGuideShurui.Zeishumoku,
                    HtsGuideObserver.KomokuGuideShurui.TsukaTani
                AddRealKomokuGuide(ds, komokuguideNo, addText)
                AddDisplayKomokuGuide(addText)
        End Select


    End Sub
    ''' <summary>
    ''' 表示用項目ガイドに項目を追加する
    ''' コードは行数に１を足す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddDisplayKomokuGuide(addText As String)              'ガイドマスタデータセットに追加する項目ガイド

        Dim addGuideRow As JalnorexGuide.GuideRowData
        Dim addGuideKomokuNumberCode As String

        '項目ガイド数を取得
        Dim rowCount As Integer = Me.DisplayGuideData.Tables(0).Rows.Count
        ' Both branches give rowCount + 1: an empty table yields "1" and three existing rows yield
        ' "4". DisplayGuideData must already hold a first table.
        If rowCount = 0 Then
            addGuideKomokuNumberCode = "1"
        Else
            addGuideKomokuNumberCode = (rowCount + 1).ToString
        End If

        addGuideRow = New JalnorexGuide.GuideRowData
        addGuideRow.Code = addGuideKomokuNumberCode
        addGuideRow.Name = addText
        ' The new row goes to the guide itself; DisplayGuideData is only read for its count here.
        MyGuide.AddGuideRow(addGuideRow)

    End Sub
    Private Sub AddRealKomokuGuide(ds As CmmKomokuGuideData, komokuguideNo As HtsGuideObserver.KomokuGuideShurui, addText As String)              'ガイドマスタデータセットに追加する項目ガイド

        Dim row As CmmKomokuGuideData.M_CmmKomokuGuideRow
        Dim rows() As DataRow
        Dim addGuideCode As Integer

        ' The filter uses KomokuGuideNumber alone, so entries of this kind are found across all
        ' JimushoID values.
        rows = ds.M_CmmKomokuGuide.Select(String.Format("KomokuGuideNumber = {0}", CInt(komokuguideNo)))
        If rows.Length = 0 Then
            addGuideCode = 1
        Else
            ' The next number is one past the highest GuideNumber of the kind, not the count. For
            ' example, existing numbers 1, 2 and 5 give 6.
            addGuideCode = NInt(ds.M_CmmKomokuGuide.Compute("MAX(GuideNumber)", String.Format("KomokuGuideNumber = {0}", CInt(komokuguideNo)))) + 1
        End If

        row = ds.M_CmmKomokuGuide.NewM_CmmKomokuGuideRow
        ' JimushoID comes from the user context of the guide's parent form, which the constructor
        ' set from the page.
        row.JimushoID = MyGuide.ParentForm.UserContext.JimushoID
        row.KomokuGuideNumber = komokuguideNo
        row.GuideNumber = addGuideCode
        row.KomokuGuideName = GetKomokuGuideName(komokuguideNo)
        row.GuideItem = addText
        ds.M_CmmKomokuGuide.AddM_CmmKomokuGuideRow(row)

    End Sub
    ''' <summary>
    ''' 項目ガイドの項目ガイド種別から項目ガイド名称を返す
    ''' </summary>
    ''' <param name="komokuguideNo"></param>
    ''' <returns></returns>
    Private Function GetKomokuGuideName(komokuguideNo As HtsGuideObserver.KomokuGuideShurui) As String
        ' Values other than the three handled kinds fall out of the Select Case, and the function
        ' returns Nothing, the default for a String function.
        Select Case komokuguideNo
            Case HtsGuideObserver.KomokuGuideShurui.ShotokuShurui
                Return "所得の種類"
            Case HtsGuideObserver.KomokuGuideShurui.Zeishumoku
                Return "税種目"
            Case HtsGuideObserver.KomokuGuideShurui.TsukaTani
                Return "通貨単位"
        End Select
    End Function
#End Region

End Class
