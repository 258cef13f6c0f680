' Drives an input page whose sheet shtGenkaShokyaku shows period column blocks that the scroll bar
' hsbGenkaShokyaku pages through, with fixed header totals in column 0 and a remark box below.
' Edits go from the sheet to the data through GetData or CalcBeppyoHtsB16x01 on validation and
' before each scroll. They come back to the sheet through SetData after the scroll value changes.
' The Scroll handler runs first and can veto a move by storing the old position in
' errorScrollValue, which ValueChanged then restores. The shared flags IsSettingData and
' isScrollShoriKbn stop a refill from starting another reload and stop guide close handlers from
' moving focus to a name cell during a reload.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports System.Runtime.CompilerServices
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports System.ComponentModel

Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

#Region "メンバ変数"

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' シート検証イベント
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">CancelEventArgs</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles shtGenkaShokyaku.Validating

        ' The handler never sets e.Cancel, so validation never keeps focus on the sheet; an
        ' exception only produces an error message box.
        Try
            'フォーカスが画面内のコントロールにあるもの場合のみ（ガイドから戻った時を除外）
            If ActiveControl IsNot shtGenkaShokyaku Then
                ' Leaving here skips both the row 8 date repair and the change check below for
                ' this validation.
                Return
            End If

            'アクティブポジション取得
            Dim p As Position = shtGenkaShokyaku.ActivePosition

            '右クリックメニュー処理/ドラッグ処理された場合に発生するので別途、対策実装↓
            If (p.Row = 7 _
                OrElse p.Row = 8) Then

                '対象期間列インデックスの実列インデックス取得
                Dim sindex As Integer = GetMeisaiStartIndex(p.Column)
                ' If row 8 of the active column is still DBNull, the row 7 date of that column is
                ' passed to SetNDateValue for row 8, along with sindex and the offsets +1, +3 and
                ' +5 from it; with sindex 0 those are columns 0, 1, 3 and 5.
                If GetDateValue(p.Column, 8) Is DBNull.Value Then
                    'ドラッグ処理された場合の対策
                    SetNDateValue(shtGenkaShokyaku, _
                                  GetDateValue(p.Column, 7), _
                                  8, _
                                  sindex, sindex + 1, _
                                  sindex + 3, sindex + 5)
                End If
            End If

            ' IsCalcCallNeed chooses full recalculation, which includes the check, only for cells
            ' that need it; otherwise only GetData(False) runs.
            If shtGenkaShokyaku.Modified Then
                'データに変更があった場合のみチェック処理実行

                'チェック処理と計算処理が必要なセル領域でこのイベントに達したとき
                If IsCalcCallNeed(p.Column, p.Row) Then
                    '計算処理が必要 チェック処理入り
                    CalcBeppyoHtsB16x01(False)
                Else
                    'チェック実行して計算処理不要
                    GetData(False)
                End If
                ' The flag is cleared only after the work succeeds, so if the check or calculation
                ' throws it stays set and the next validation tries again.
                shtGenkaShokyaku.Modified = False
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シートキープレスイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">KeyPressEventArgs</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles shtGenkaShokyaku.KeyPress

        Try
            Dim p1 As Position = shtGenkaShokyaku.ActivePosition

            ' Only columns where Column Mod MeisaiColumnCount is 0, the first column of a period
            ' block, get the era key handling; when SheetEraKeyPress returns True, e.Handled stops
            ' the sheet from processing the key itself.
            If (p1.Row = 7) OrElse _
            (p1.Row = 8) Then
                'Row8及びRow9のみ

                If p1.Column Mod MeisaiColumnCount = 0 Then
                    '期間の最初の列のみ

                    'Deleteキーの処理
                    e.Handled = SheetEraKeyPress(shtGenkaShokyaku, e)
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' スクロールイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub hsbGenkaShokyaku_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles hsbGenkaShokyaku.ValueChanged

        ' Runs after the bar value has changed. A vetoed move is undone; otherwise the active cell
        ' is committed, the sheet is reloaded for the new dataIndex, and the earlier viewport and
        ' active row are restored where possible.
        Try
            ' Value changes made while IsSettingData is True, as during SetData, are ignored here
            ' so they do not start another reload.
            If (IsSettingData = True) Then
                Return
            End If
            ' The viewport corners and active cell are captured before the reload so they can be
            ' put back afterwards; settingPosition starts as the active cell and changes only when
            ' that cell cannot be edited in the new period.
            Dim leftOriginPosition As Position = shtGenkaShokyaku.TopLeft
            Dim rightBottomPosition As Position = shtGenkaShokyaku.BottomRight
            Dim activePosition As Position = shtGenkaShokyaku.ActivePosition
            Dim settingPosition As Position = activePosition

            ' A value other than -1 means hsbGenkaShokyaku_Scroll rejected this move because of a
            ' validation error: the tip is shown on the active cell, the bar is put back to the
            ' stored value while briefly disabled, and the marker goes back to -1 so the next move
            ' is handled normally.
            If errorScrollValue <> -1 Then
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)
                hsbGenkaShokyaku.Enabled = False
                hsbGenkaShokyaku.Value = errorScrollValue
                hsbGenkaShokyaku.Enabled = True
                errorScrollValue = -1

                Return
            End If

            ' While this is True, the guide close handlers skip their NameControl focus move.
            isScrollShoriKbn = True

            'データの再描画
            SheetRedrawChange(False)

            ' ExitCell ends any open cell edit, and Validate then runs the sheet's Validating
            ' handler when the sheet has focus, so pending edits are committed before dataIndex
            ' changes and the sheet is overwritten.
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ExitCell)
            Me.Validate()

            ' dataIndex is the period of the leftmost block, and each further block of
            ' MeisaiColumnCount columns adds one; with dataIndex 2, a cell in the second block
            ' gets eraIndex 2 + 1 = 3.
            dataIndex = hsbGenkaShokyaku.Value
            If (CheckUsuallyField(activePosition.Row) = False) Then
                'その他の列でない場合
                Dim eraIndex As Integer = dataIndex + (activePosition.Column \ MeisaiColumnCount)
                ' If the active cell is RendoOnly or GrayOut in the new period, the rows below it
                ' are searched in order for the first Syudo or RendoUwagaki cell in the same
                ' column; if none is found, the target stays the original cell.
                Dim state = GetCellState(eraIndex, activePosition.Row)
                If (state = CellState.RendoOnly) _
                    OrElse (state = CellState.GrayOut) Then
                    For i = activePosition.Row + 1 To shtGenkaShokyaku.MaxRows - 1
                        state = GetCellState(eraIndex, i)
                        If (state = CellState.Syudo) OrElse (state = CellState.RendoUwagaki) Then
                            settingPosition = New Position(activePosition.Column, i)
                            Exit For
                        End If
                    Next
                End If
                ' The active cell is parked on row 1 of its column during SetData, and
                ' activePosition is read again so the comparison below sees row 1 and moves back
                ' to settingPosition unless that is row 1 itself.
                shtGenkaShokyaku.ActivePosition = New Position(activePosition.Column, 1)
                activePosition = shtGenkaShokyaku.ActivePosition
            End If

            'データセット
            SetData(False)

            ' The old scroll origin is restored only when the target row was inside the rows
            ' visible before the reload; otherwise TopLeft is not touched here.
            If (leftOriginPosition.Row <= settingPosition.Row) AndAlso _
                (settingPosition.Row <= rightBottomPosition.Row) Then
                shtGenkaShokyaku.TopLeft = leftOriginPosition
            End If

            If (activePosition.Row <> settingPosition.Row) Then
                shtGenkaShokyaku.ActivePosition = settingPosition
            End If

            'データの再描画（単数シートなので直接指定する）
            SheetRedrawChange(True)

            isScrollShoriKbn = False

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' スクロールイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub hsbGenkaShokyaku_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) _
        Handles hsbGenkaShokyaku.Scroll

        Try
            ' EndScroll notifications are ignored, and so is scrolling while the sheet is
            ' disabled; ValidDateBySheet returning -1 means no problem, and any other value vetoes
            ' the move.
            If shtGenkaShokyaku.Enabled = True AndAlso e.Type <> ScrollEventType.EndScroll Then
                'スクロール操作が可能な場合

                If errorScrollValue = -1 _
                    AndAlso -1 < ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                    'バリデートチェックで問題があった場合

                    If e.NewValue <> hsbGenkaShokyaku.Value Then
                        'トラックを連続で複数回動かした場合、前回のスクロールバーの値を保持
                        errorScrollValue = hsbGenkaShokyaku.Value
                    End If

                    ' e.NewValue is left unchanged, so the bar still moves;
                    ' hsbGenkaShokyaku_ValueChanged then finds errorScrollValue set and puts the
                    ' bar back. The value is saved only once per pending error, so repeated drags
                    ' return to the first good position.
                    Return
                End If

                ' On every accepted move the sheet is read through GetData(False) before the new
                ' position is applied, as on validation without recalculation.
                GetData(False)

                ' Page steps move three periods at a time and stay within the bar's range; from
                ' Value 1 with Minimum 0, LargeDecrement gives 1 - 3 = -2, which is below 0, so
                ' NewValue becomes 0.
                Select Case e.Type
                    Case ScrollEventType.LargeDecrement
                        '左矢印またはPageUp：表の内容を左にスクロール

                        If (hsbGenkaShokyaku.Value - 3 < hsbGenkaShokyaku.Minimum) Then
                            e.NewValue = hsbGenkaShokyaku.Minimum
                        Else
                            e.NewValue = hsbGenkaShokyaku.Value - 3
                        End If

                    Case ScrollEventType.LargeIncrement
                        '右矢印またはPageDown：表の内容を右にスクロール

                        If (hsbGenkaShokyaku.Maximum < hsbGenkaShokyaku.Value + 3) Then
                            e.NewValue = hsbGenkaShokyaku.Maximum
                        Else
                            e.NewValue = hsbGenkaShokyaku.Value + 3
                        End If

                    Case ScrollEventType.ThumbPosition
                        'トラックバーをドラッグしたときの処理

                        If e.NewValue < hsbGenkaShokyaku.Value Then
                            '上矢印（左に移動）

                            If e.NewValue < hsbGenkaShokyaku.Minimum Then
                                'スクロール最小値未満の場合、スクロール最小値を設定
                                e.NewValue = hsbGenkaShokyaku.Minimum
                            End If

                        ElseIf hsbGenkaShokyaku.Value < e.NewValue Then
                            '下矢印（右に移動）

                            If hsbGenkaShokyaku.Maximum < e.NewValue Then
                                'スクロール最大値を超える場合、スクロール最大値を設定
                                e.NewValue = hsbGenkaShokyaku.Maximum
                            End If
                        End If

                        ' A thumb drag is clamped to Minimum..Maximum and written to Value here,
                        ' which raises ValueChanged; other types, such as SmallIncrement, keep the
                        ' NewValue the bar proposed.
                        hsbGenkaShokyaku.Value = e.NewValue

                    Case Else

                End Select
            End If


        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' テキストボックス編集終了時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtBiko_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtBiko.KeyExit

        Try
            ' Enter or Down in the remark box sets the sheet's active cell to column 14 of its
            ' last row and scrolls to the last period through MoveScrollEvent, as if the thumb had
            ' been dragged to Maximum.
            If (e.Key = ExitKeys.Enter) OrElse (e.Key = ExitKeys.Down) Then
                shtGenkaShokyaku.ActivePosition = _
                    New Position(14, shtGenkaShokyaku.MaxRows - 1)

                Me.MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Maximum)
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' ガイドクローズイベント処理
    ''' </summary>
    ''' <param name="SelectData">選択された行の値</param>
    ''' <param name="IsOKClose">OKボタンにてクローズする場合True</param>
    ''' <remarks></remarks>
    Private Sub guiShurui_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) _
        Handles guiShurui.GuideClose

        Try
            ' Any open edit is ended before the active cell is read; leftOriginPosition is the
            ' cell active when the guide closed, and the chosen name is written one column to its
            ' right in row 4.
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ExitCell)
            Dim leftOriginPosition As Position = shtGenkaShokyaku.ActivePosition
            Dim guideResult = guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            ' Setting Modified makes the next Validating of the sheet run the check or
            ' recalculation for the new name.
            If guideResult.NameSelected Then
                shtGenkaShokyaku(leftOriginPosition.Column + 1, 4).Text = SelectData.Name
                shtGenkaShokyaku.Modified = True
            End If
            ' PrevControl goes to row 3 of the same column whatever the input method; NameControl
            ' goes to the name cell unless a scroll reload is running; NextControl goes to row 5
            ' for Meisai input or row 10 otherwise when a name was chosen, and back to the name
            ' cell when the name is empty.
            Select Case guideResult.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' 前のコントロールへ
                    If GetInputMethodKbn(shtGenkaShokyaku.ActivePosition.Column) = InputMethodKbn.Meisai Then
                        shtGenkaShokyaku.ActivePosition = _
                            New Position(leftOriginPosition.Column, 3)
                    Else
                        shtGenkaShokyaku.ActivePosition = _
                            New Position(leftOriginPosition.Column, 3)
                    End If

                Case HtsGuideObserver.FocusMethod.NameControl
                    ' ガイド選択値のコントロールへ
                    If (isScrollShoriKbn = False) Then
                        shtGenkaShokyaku.ActivePosition = _
                            New Position(leftOriginPosition.Column + 1, 4)
                    End If

                Case HtsGuideObserver.FocusMethod.NextControl
                    ' 次のコントロールへ

                    If SelectData.Name <> "" Then
                        If GetInputMethodKbn(shtGenkaShokyaku.ActivePosition.Column) = InputMethodKbn.Meisai Then
                            shtGenkaShokyaku.ActivePosition = _
                                New Position(leftOriginPosition.Column, 5)
                        Else
                            shtGenkaShokyaku.ActivePosition = _
                                New Position(leftOriginPosition.Column, 10)
                        End If
                    Else
                        If SelectData.Name = "" Then
                            shtGenkaShokyaku.ActivePosition = _
                                New Position(leftOriginPosition.Column + 1, 4)
                        End If
                    End If

                Case HtsGuideObserver.FocusMethod.MouseClick
                    '制御なし（マウスクリックで他コントロールにフォーカス移した場合）

                Case Else

            End Select

            ' Row 4 of the original column is cleared on every path that does not throw, whether
            ' or not a name was selected.
            shtGenkaShokyaku(leftOriginPosition.Column, 4).Value = Nothing
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' ガイドクローズイベント処理
    ''' </summary>
    ''' <param name="SelectData">選択された行の値</param>
    ''' <param name="IsOKClose">OKボタンにてクローズする場合True</param>
    ''' <remarks></remarks>
    Private Sub guiKouzou_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) _
        Handles guiKouzou.GuideClose

        Try
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ExitCell)

            Dim leftOriginPosition As Position = shtGenkaShokyaku.ActivePosition
            ' Same flow as guiShurui_GuideClose, one row lower: the name goes to row 5 beside the
            ' original cell, PrevControl returns to the row 4 name cell, NextControl continues at
            ' row 6 with no input method check, and row 5 of the original column is cleared at the
            ' end.
            Dim guideResult = guiKouzouObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            If guideResult.NameSelected Then
                shtGenkaShokyaku(leftOriginPosition.Column + 1, 5).Text = SelectData.Name
                shtGenkaShokyaku.Modified = True
            End If
            Select Case guideResult.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' 前のコントロールへ
                    shtGenkaShokyaku.ActivePosition = _
                        New Position(leftOriginPosition.Column + 1, 4)

                Case HtsGuideObserver.FocusMethod.NameControl
                    ' ガイド選択値のコントロールへ
                    If (isScrollShoriKbn = False) Then
                        shtGenkaShokyaku.ActivePosition = _
                            New Position(leftOriginPosition.Column + 1, 5)
                    End If

                Case HtsGuideObserver.FocusMethod.NextControl
                    ' 次のコントロールへ

                    If SelectData.Name <> "" Then
                        shtGenkaShokyaku.ActivePosition = _
                            New Position(leftOriginPosition.Column, 6)
                    Else
                        If SelectData.Name = "" Then
                            shtGenkaShokyaku.ActivePosition = _
                                New Position(leftOriginPosition.Column + 1, 5)
                        End If
                    End If

                Case HtsGuideObserver.FocusMethod.MouseClick
                    '制御なし（マウスクリックで他コントロールにフォーカス移した場合）

                Case Else

            End Select

            shtGenkaShokyaku(leftOriginPosition.Column, 5).Value = Nothing
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' キーイベント処理
    ''' </summary>
    ''' <param name="keyData">キーイベント情報</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        ' Tab from btnAffirmation wraps to the start of the sheet: the view scrolls to row 0, the
        ' active cell becomes column 0 row 1, and the bar goes to Minimum, the first period.
        ' Returning True consumes the key so the default tab order does not move focus elsewhere.
        If (Me.ActiveControl Is Me.btnAffirmation) Then

            If (keyData = Keys.Tab) Then
                shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)
                shtGenkaShokyaku.ActivePosition = New Position(0, 1)
                shtGenkaShokyaku.Focus()

                Me.MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Minimum)
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

        Return True

    End Function

#End Region

#Region "内部処理"

    ''' <summary>
    ''' 画面データをセットする
    ''' </summary>
    ''' <param name="isPageSelect">ページセレクト変更：True、その他False</param>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)

        ' IsSettingData stays True for the whole refill, so hsbGenkaShokyaku_ValueChanged ignores
        ' value changes meanwhile; the header part is written before the period part, and only the
        ' period part receives isPageSelect.
        IsSettingData = True

        'データのセット
        SetDataB16x01()

        'データのセット
        SetDataB16x01Meisai(isPageSelect)

        IsSettingData = False

    End Sub

    ''' <summary>
    ''' ヘッダー項目の表示をセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB16x01()

        ' With no header row nothing is written, so the total column and the remark keep what they
        ' showed before. Only the first row is used: each field goes to column 0 at a fixed row,
        ' and rows 28, 30, 35, 36, 38 and 42 to 45 are not set here.
        If 0 < ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.Count Then
            Dim drTitle As Hts.Data2025.HtsB16x01Data.M_HtsB16x01Row = ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01(0)

            SetTotalSheetDBValue(0, 11, drTitle.ShutokuGakuSoto)
            SetTotalSheetDBValue(0, 12, drTitle.ShutokuGaku)
            SetTotalSheetDBValue(0, 13, drTitle.AsshukuTsumitateGaku)
            SetTotalSheetDBValue(0, 14, drTitle.NSashihikiShutokuGakuUchi)
            SetTotalSheetDBValue(0, 15, drTitle.SashihikiShutokuGaku)
            SetTotalSheetDBValue(0, 16, drTitle.ChoboKimatsuChobo)
            SetTotalSheetDBValue(0, 17, drTitle.ChoboKimatsuTsumitate)
            SetTotalSheetDBValue(0, 18, drTitle.ChoboTsumitateTorikuzushi)
            SetTotalSheetDBValue(0, 19, drTitle.ChoboSashihikiChoboSoto)
            SetTotalSheetDBValue(0, 20, drTitle.ChoboSashihikiChobo)
            SetTotalSheetDBValue(0, 21, drTitle.ChoboSonkinKeijo)
            SetTotalSheetDBValue(0, 22, drTitle.ChoboZenkiKurikoshiSoto)
            SetTotalSheetDBValue(0, 23, drTitle.ChoboZenkiKurikoshi)
            SetTotalSheetDBValue(0, 24, drTitle.ChoboTotal)
            SetTotalSheetDBValue(0, 25, drTitle.ZanzonGaku)
            SetTotalSheetDBValue(0, 26, drTitle.KyuSashihikiShutoku)
            SetTotalSheetDBValue(0, 27, drTitle.KyuShokyakukisogaku)
            SetTotalSheetDBValue(0, 29, drTitle.KyuSanshutsuGaku1)
            SetTotalSheetDBValue(0, 31, drTitle.KyuZokaGaku)
            SetTotalSheetDBValue(0, 32, drTitle.KyuNormalShokyakuLimit)
            SetTotalSheetDBValue(0, 33, drTitle.KyuSanshutsuGaku2)
            SetTotalSheetDBValue(0, 34, drTitle.Shokyakukisogaku)
            SetTotalSheetDBValue(0, 37, drTitle.SanshutsuGaku)
            SetTotalSheetDBValue(0, 39, drTitle.ZokaGaku)
            SetTotalSheetDBValue(0, 40, drTitle.NormalShokyakuLimit)
            SetTotalSheetDBValue(0, 41, drTitle.TokiNormalShokyakuLimit)
            SetTotalSheetDBValue(0, 46, drTitle.SpecialShokyakuLimitSoto)
            SetTotalSheetDBValue(0, 47, drTitle.SpecialShokyakuLimit)
            SetTotalSheetDBValue(0, 48, drTitle.ZenkiFusokuGakuUchi)
            SetTotalSheetDBValue(0, 49, drTitle.ZenkiFusokuGaku)
            SetTotalSheetDBValue(0, 50, drTitle.TokiAllShokyakuLimitTotal)
            SetTotalSheetDBValue(0, 51, drTitle.TokiShokyakuGaku)
            SetTotalSheetDBValue(0, 52, drTitle.SashihikiShokyakuGakuFusoku)
            SetTotalSheetDBValue(0, 53, drTitle.SashihikiShokyakuGakuChoka)
            SetTotalSheetDBValue(0, 54, drTitle.ChokaZenkiKurikoshiGakuSoto)
            SetTotalSheetDBValue(0, 55, drTitle.ChokaZenkiKurikoshiGaku)
            SetTotalSheetDBValue(0, 56, drTitle.ChokaTokiNinyoFusokuGaku)
            SetTotalSheetDBValue(0, 57, drTitle.ChokaTokiNinyoTsumitateGaku)
            SetTotalSheetDBValue(0, 58, drTitle.ChokaYokukiKurikoshiGaku)
            SetTotalSheetDBValue(0, 59, drTitle.FusokuYokukiKurikoshiFusokuGaku)
            SetTotalSheetDBValue(0, 60, drTitle.FusokuTokiRoundGaku)
            SetTotalSheetDBValue(0, 61, drTitle.FusokuYokukiKurikoshiGaku)
            SetTotalSheetDBValue(0, 62, drTitle.FusokuYokukiKurikoshiZenkiGaku)
            SetTotalSheetDBValue(0, 63, drTitle.FusokuYokukiKurikoshiTokiGaku)
            SetTotalSheetDBValue(0, 64, drTitle.MergerSpecialShokyakuFusokuGaku)

            ' The remark text goes to txtBiko through SetNValue; setting drTitle to Nothing
            ' afterwards only clears this local reference.
            SetNValue(txtBiko, drTitle.NTekiyo)
            drTitle = Nothing
        End If

    End Sub

#End Region

End Class
