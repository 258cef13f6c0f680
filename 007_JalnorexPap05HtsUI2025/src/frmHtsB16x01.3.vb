' Drives the shtGenkaShokyaku sheet's focus and cell-movement events. Entering a cell enables the
' form's functions, and on rows 4 and 5 of a block-start column it opens a code guide built from
' ShinkokushoInputData.CmmKomokuGuideData. Leaving a cell disables those functions again, tells
' any open guide how the cursor moved, checks the dates on rows 7 and 8, and fills an empty row 8
' date from row 7. When the sheet's Modified flag is set, leaving a cell runs either
' CalcBeppyoHtsB16x01 or GetData and then clears the flag. Entering edit on row 42 runs a guide
' and moves the cursor to row 43 or 45.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway

Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

#Region "メンバ変数宣言"

    '簡易入力支援用シート

#End Region

#Region " イベント定義 "

#Region "原価償却費算出用シート"

    ''' <summary>
    ''' EnterイベントとガイドﾎﾞﾀﾝのEnabledに使用
    ''' 2010/03/16
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.Enter
        ' Any exception in this handler is shown as an error dialog and is not rethrown, so focus
        ' handling goes on after a failure.
        Try
            ' Functions are enabled first so that every path below, including the guide cells that
            ' jump to EnabledEnd, starts from the enabled state.
            Call Me.EnabledFunction()

            '「種類」の場合
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                ' The guide cells are the columns where Column Mod MeisaiColumnCount is 0. For
                ' example, if MeisaiColumnCount were 6, columns 0, 6 and 12 would qualify, and row
                ' 4 of those columns is the 種類 cell.
                If shtGenkaShokyaku.ActivePosition.Row = 4 Then
                    '計算書ボタンは活性化する
                    Call Me.EnabledFunctionGuide()

                    '各種コードマスタより検索・・・ガイド用データ取得
                    Dim guideData As New GuideResultData
                    ' A new guide data set is built on every entry from the shared
                    ' CmmKomokuGuideData, filtered by the ShuruiB16 kind, so the list follows the
                    ' current master data.
                    guideData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

                    'ガイドメニューを表示する
                    guiShurui.TargetWorkSheet = shtGenkaShokyaku
                    ' The guide is given the sheet and the current position before ShowGuide is
                    ' called, so that a choice made in the guide is written back to this cell.
                    guiShurui.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition
                    guiShuruiObserver.ShowGuide(guideData)

                    ' Skips the result-cell check, because rows 4 and 5 are not in that row list,
                    ' and goes straight to the final enable.
                    GoTo EnabledEnd
                End If
            End If

            '「構造」の場合
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                ' Same check as above, for row 5 (構造). It shares the column rule but uses the
                ' guiKouzou guide and its observer.
                If shtGenkaShokyaku.ActivePosition.Row = 5 Then
                    '計算書ボタンは活性化する
                    Call Me.EnabledFunctionGuide()

                    '各種コードマスタより検索・・・ガイド用データ取得
                    Dim guideData As New GuideResultData
                    ' Same pattern as the 種類 guide, but filtered by the KozoB16 kind.
                    guideData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KozoB16)

                    'ガイドメニューを表示する
                    guiKouzou.TargetWorkSheet = shtGenkaShokyaku
                    guiKouzou.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition
                    guiKouzouObserver.ShowGuide(guideData)

                    ' Skips the result-cell check for the same reason as the 種類 branch.
                    GoTo EnabledEnd
                End If
            End If

            ' These rows are the only ones whose cells can be result cells with their own
            ' functions. The order of the list does not matter, because any single match satisfies
            ' OrElse.
            If shtGenkaShokyaku.ActivePosition.Row = 9 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 15 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 24 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 26 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 29 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 32 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 33 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 37 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 27 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 31 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 34 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 39 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 40 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 41 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 50 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 51 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 63 Then
                ' Being on a listed row is not enough. The controller must also report the
                ' position as a result cell before the result functions are enabled.
                If shtGenkaShokyaku.Controller.IsResultCell(shtGenkaShokyaku.ActivePosition) Then
                    '結果セルの場合、Enable
                    Call Me.EnabledFunction()
                    ' EnabledFunctionResult is paired with DisabledFunctionResult in the Leave and
                    ' LeaveCell handlers. Each result cell entered is later disabled on the same
                    ' rows and test.
                    Call Me.EnabledFunctionResult()
                End If
            End If

EnabledEnd:
            ' Every path, guide or not, ends here, so EnabledFunction runs again after any guide
            ' or result-cell enabling.
            Call Me.EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' LeaveイベントとガイドﾎﾞﾀﾝのDisabledに使用
    ''' 2010/03/16
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.Leave
        Try
            '取得価額（日付）の妥当性チェック 
            Dim errColIndex1 As Integer
            ' ValidDateBySheet returns the column of an invalid date, or -1 when all dates are
            ' valid. The False argument is used here on Leave, and True is used in LeaveCell.
            errColIndex1 = ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition)
            ' When a date is invalid, focus goes back to the sheet and the method returns early.
            ' Functions stay enabled and no guide button is disabled.
            If -1 < errColIndex1 Then
                '前回値に設定するとう改行コードとして扱われセルエラーになるので値は設定しない
                shtGenkaShokyaku.Focus()
                ' Leaving early keeps the user on the sheet until the date is corrected.
                Exit Sub
            End If

            ' Functions are disabled only after the dates pass, which mirrors the enable done on
            ' Enter.
            Call Me.DisabledFunction()

            '「種類」の場合
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                ' Uses the same cell rule as Enter, so the guide button enabled there is disabled
                ' here.
                If shtGenkaShokyaku.ActivePosition.Row = 4 Then
                    '計算書ボタンは非活性化する
                    Call Me.DisabledFunctionGuide()
                    ' Returns without the result-cell check because row 4 is not in the result-row
                    ' list.
                    Exit Sub
                End If
            End If

            '「住宅の構造」の場合
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                ' The 構造 cell on row 5 of a block-start column gets the same treatment as the 種類
                ' cell.
                If shtGenkaShokyaku.ActivePosition.Row = 5 Then
                    '計算書ボタンは非活性化する
                    Call Me.DisabledFunctionGuide()
                    Exit Sub
                End If
            End If

            ' This row list must stay the same as the ones in Enter, EnteredCell and LeaveCell, or
            ' result functions could be enabled and never disabled.
            If shtGenkaShokyaku.ActivePosition.Row = 9 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 15 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 24 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 26 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 29 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 32 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 33 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 37 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 27 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 31 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 34 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 39 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 40 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 41 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 50 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 51 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 63 Then
                ' The IsResultCell test matches the one in Enter, so only cells that were enabled
                ' get disabled.
                If shtGenkaShokyaku.Controller.IsResultCell(shtGenkaShokyaku.ActivePosition) Then
                    '結果セルの場合、Disable
                    Call Me.DisabledFunctionResult()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ｷｰ操作が行われ、かつアクティブセルが選択された時に発生。
    ''' ツリーから選択した場合は、発生しない。
    ''' 2010/03/16
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.EnteredCell
        ' The body repeats Enter's logic for keyboard moves between cells, which do not raise
        ' Enter. It does not call EnabledFunction at the start, only at EnabledEnd.
        Try
            '「種類」の場合
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                If shtGenkaShokyaku.ActivePosition.Row = 4 Then
                    '計算書ボタンは活性化する
                    Call Me.EnabledFunctionGuide()

                    '各種コードマスタより検索・・・ガイド用データ取得
                    Dim guideData As New GuideResultData
                    ' Rebuilds the 種類 guide list each time the cell is reached from another cell.
                    guideData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

                    'ガイドメニューを表示する
                    guiShurui.TargetWorkSheet = shtGenkaShokyaku
                    guiShurui.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition
                    guiShuruiObserver.ShowGuide(guideData)

                    ' Jumps past the result-cell check, as Enter does.
                    GoTo EnabledEnd
                End If
            End If

            '「構造」の場合
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                If shtGenkaShokyaku.ActivePosition.Row = 5 Then
                    '計算書ボタンは活性化する
                    Call Me.EnabledFunctionGuide()

                    '各種コードマスタより検索・・・ガイド用データ取得
                    Dim guideData As New GuideResultData
                    guideData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KozoB16)

                    'ガイドメニューを表示する
                    guiKouzou.TargetWorkSheet = shtGenkaShokyaku
                    guiKouzou.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition
                    guiKouzouObserver.ShowGuide(guideData)

                    GoTo EnabledEnd
                End If
            End If

            ' Uses the same result-row list as Enter, so keyboard arrival and focus arrival enable
            ' the same functions.
            If shtGenkaShokyaku.ActivePosition.Row = 9 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 15 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 24 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 26 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 29 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 32 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 33 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 37 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 27 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 31 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 34 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 39 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 40 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 41 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 50 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 51 OrElse
                   shtGenkaShokyaku.ActivePosition.Row = 63 Then
                ' The result functions are enabled only for a listed row that the controller also
                ' reports as a result cell.
                If shtGenkaShokyaku.Controller.IsResultCell(shtGenkaShokyaku.ActivePosition) Then
                    '結果セルの場合、Enable
                    Call Me.EnabledFunction()
                    Call Me.EnabledFunctionResult()
                End If
            End If

EnabledEnd:
            Call Me.EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 判定を行うセルから他の判定を行うセルに移動したときに発生。
    ''' ツリーから選択した場合や、フォームを閉じる場合は発生しない。
    ''' ただし行が移動した場合は発生しない。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtGenkaShokyaku.LeaveCell

        ' The position is captured before any work, because e.NewPosition is the destination and
        ' may be changed below.
        Dim activePos As GrapeCity.Win.ElTabelle.Position

        Try
            ' activePos is the cell being left. Every branch and the recalculation step use it
            ' rather than the destination.
            activePos = shtGenkaShokyaku.ActivePosition

            ' Disabling happens before the branch, so the next EnteredCell starts from the
            ' disabled state.
            Call Me.DisabledFunction()
            '日付のチェック
            Dim errColIndex As Integer
            Dim offset As Integer
            Dim uriageLastFirstTekiyo As Object
            Dim toshiTekiyo As Object

            '「種類」の場合
            If activePos.Column Mod MeisaiColumnCount = 0 AndAlso activePos.Row = 4 Then
                '計算書ボタンは非活性化する
                Call Me.DisabledFunctionGuide()

                'ガイドメニューを閉じる
                If e.MoveStatus = 99 AndAlso shtGenkaShokyaku.Focused Then
                    ' The observers are notified only while the sheet has focus, so a guide is
                    ' told how the cursor left the cell by mouse click or by moving to the
                    ' previous or next cell.
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf e.MoveStatus = 2 AndAlso shtGenkaShokyaku.Focused Then
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = 3 AndAlso shtGenkaShokyaku.Focused Then
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

                '「住宅の構造」の場合
            ElseIf activePos.Column Mod MeisaiColumnCount = 0 AndAlso activePos.Row = 5 Then
                '計算書ボタンは非活性化する
                Call Me.DisabledFunctionGuide()

                'ガイドメニューを閉じる
                If e.MoveStatus = 99 AndAlso shtGenkaShokyaku.Focused Then
                    ' Same notifications for the 構造 guide.
                    guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf e.MoveStatus = 2 AndAlso shtGenkaShokyaku.Focused Then
                    guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = 3 AndAlso shtGenkaShokyaku.Focused Then
                    guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

            Else
                '入力行の場合
                If activePos.Row = 9 OrElse
                   activePos.Row = 15 OrElse
                   activePos.Row = 24 OrElse
                   activePos.Row = 26 OrElse
                   activePos.Row = 29 OrElse
                   activePos.Row = 32 OrElse
                   activePos.Row = 33 OrElse
                   activePos.Row = 37 OrElse
                   activePos.Row = 27 OrElse
                   activePos.Row = 31 OrElse
                   activePos.Row = 34 OrElse
                   activePos.Row = 39 OrElse
                   activePos.Row = 40 OrElse
                   activePos.Row = 41 OrElse
                   activePos.Row = 50 OrElse
                   activePos.Row = 51 OrElse
                   activePos.Row = 63 Then
                    ' The same result-cell test as the Enter handlers keeps enable and disable
                    ' balanced.
                    If shtGenkaShokyaku.Controller.IsResultCell(activePos) Then
                        '結果セルの場合、Disable
                        Call Me.DisabledFunctionResult()
                    End If
                    '取得価額（日付）の妥当性チェック 
                ElseIf activePos.Row = 7 OrElse activePos.Row = 8 Then
                    ' Validates against the destination position. A non-negative result is the
                    ' column that holds the bad date.
                    errColIndex = ValidDateBySheet(True, e.NewPosition)
                    If -1 < errColIndex Then
                        ' Moves the destination to the bad date's column on the row being left, so
                        ' the cursor lands on the invalid date. Exit Sub skips the recalculation
                        ' for this move.
                        e.NewPosition = New GrapeCity.Win.ElTabelle.Position(errColIndex, activePos.Row)
                        Exit Sub
                    End If

                    ' Moves that stay on the same row and inside the same detail block return here
                    ' without filling row 8 or recalculating.
                    If activePos.Row = e.NewPosition.Row Then
                        Dim curMeisaiSI As Integer
                        ' GetMeisaiStartIndex maps a column to the first column of its detail
                        ' block. Two columns belong to the same block when their start indexes are
                        ' equal.
                        curMeisaiSI = GetMeisaiStartIndex(activePos.Column)
                        If curMeisaiSI = GetMeisaiStartIndex(e.NewPosition.Column) Then
                            Exit Sub
                        End If
                    End If

                    ' offset is the block start. SetNDateValue is given offset, offset+1, offset+3
                    ' and offset+5 as the columns of the block's date fields.
                    offset = GetMeisaiStartIndex(activePos.Column)
                    '8行目の日付を取得
                    toshiTekiyo = GetDateValue(activePos.Column, 8)
                    '値が設定されていない場合
                    If toshiTekiyo Is DBNull.Value Then
                        '7行目の日付を取得
                        uriageLastFirstTekiyo = GetDateValue(activePos.Column, 7)
                        ' Runs only when row 8 has no date (DBNull). It copies the row 7 date into
                        ' row 8 of this block, so an existing row 8 date is never overwritten.
                        Call HtsCommon.SetNDateValue(shtGenkaShokyaku, uriageLastFirstTekiyo, 8, offset, offset + 1, offset + 3, offset + 5)
                    End If
                End If
            End If

            '再計算の駆動
            If shtGenkaShokyaku.Modified Then
                '再計算判断処理
                If IsCalcCallNeed(activePos.Column, activePos.Row) Then
                    '再計算処理
                    Call CalcBeppyoHtsB16x01(True)
                Else
                    '再表示
                    Call GetData(False)
                End If
                ' The flag is cleared after either path, so later cell moves do not recalculate
                ' again until the sheet is edited. The early Exit Sub paths above leave it set.
                shtGenkaShokyaku.Modified = False
            End If

        Catch ex As Exception
            ' Errors, including those from recalculation, are shown in a dialog and not rethrown.
            ' If one occurs, Modified may stay True.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' セル編集状態に移る前に発生
    ''' セル編集状態に移るときに発生。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_EnterEdit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) Handles shtGenkaShokyaku.EnterEdit
        ' hasTekiyo holds the guide's result and tekiyoRow the row the cursor moves to after it.
        Dim hasTekiyo As Boolean
        Dim tekiyoRow As Integer
        Try
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                ' Only row 42 in a block-start column starts the 適用 guide. Other cells enter edit
                ' as usual.
                If shtGenkaShokyaku.ActivePosition.Row = 42 Then
                    'セルの上にマウスカーソルを移動させた後、クリックして下さい。適用例の入力支援が表示されます。
                    hasTekiyo = CallTekiyogakuJokoGuide()
                    ' When the guide returns True the cursor goes to row 45, and otherwise to row
                    ' 43.
                    If hasTekiyo Then
                        tekiyoRow = 45
                    Else
                        tekiyoRow = 43
                    End If

                    ' Keeps the column and changes only the row, so the cursor stays in the same
                    ' detail block and leaves row 42 right after the guide.
                    shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtGenkaShokyaku.ActivePosition.Column, tekiyoRow)
                End If
            End If

        Catch ex As Exception
            ' Guide or positioning errors are shown in a dialog and are not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

End Class
