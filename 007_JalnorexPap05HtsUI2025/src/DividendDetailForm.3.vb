' Runs the form's function-key actions on the detail grids and the import into the HtsB08x01
' detail data. F6, F7, F8 and SF8 add, insert, delete or copy a row in whichever
' JalnorexMultiRowSheetEx has focus, and SF6 and SF7 page it. SF9 copies rows from the HtsB06x01
' kobetsu and kamben tables into four HtsB08x01 detail data sets. Each row operation sets
' isFunctionShoriKbn, leaves edit mode, suspends redraw, acts, and then restores redraw and edit
' mode, with the flag cleared in Finally. SF9 then sends ShinkokushoInputData to the calculation
' gateway, merges the response and redisplays it through SetData.
Option Explicit On

Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Common2.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Common2.ClassLibrary
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB08x01
    Inherits frmHtsTreePageBase

#Region "F6、F7、F8キー押下イベント"
    ''' <summary>
    '''   明細部にフォーカスがある場合は行を追加します
    ''' </summary>
    Private Sub frmHtsB08x01_F6KeyDown() Handles Me.F6KeyDown

        Try
            ' アクティブコントロールがスプレッドでない場合は以降処理を行わない
            Dim flexSheet As JalnorexMultiRowSheetEx
            ' Function keys are handled at form level. The row operations act on whichever
            ' JalnorexMultiRowSheetEx has focus and do nothing when focus is elsewhere.
            If TypeOf Me.ActiveControl IsNot JalnorexMultiRowSheetEx Then
                Return
            End If
            flexSheet = DirectCast(Me.ActiveControl, JalnorexMultiRowSheetEx)
            ' The position is read before any edit is ended, so the date-check tip below appears
            ' at the cell the user was on.
            Dim activePosition As MPosition = flexSheet.ActivePosition

            ' 日付チェック
            Dim changeMode As Boolean = IsNeedValidDate(flexSheet)
            ' ValidDateBySheet gives -1 when the date passes, and any result of 0 or more stops
            ' the add and shows the tip, so no row is added while an invalid date remains. When
            ' IsNeedValidDate is False, no check is made at all.
            If changeMode AndAlso -1 < ValidDateBySheet(flexSheet, False, activePosition) Then
                flexSheet.Controller.ShowTip(activePosition)
                Return
            End If

            ' 処理区分(F6ファンクション)
            isFunctionShoriKbn = True

            ' 編集モードを抜ける
            If changeMode Then
                ' Turning off the editor and sending Enter ends the pending cell edit before the
                ' row list changes. Edit mode is put back at the end only when it was turned off
                ' here.
                flexSheet.EditType = EditType.None
                flexSheet.KeyAction(MKeyAction.Enter)
            End If

            ' 再描画を停止
            flexSheet.Redraw = False
            ' Focus leaves the sheet while redraw is off, and flexSheet.Select below gives it back
            ' once the row exists.
            Me.btnAffirmation.Focus()

            ' 行の追加
            Dim insertedRowIndex As Integer = HtsCommon.AddFlexibleMRow(flexSheet)
            ' AddFlexibleMRow returns -1 when no row was added, which leaves the active cell as it
            ' was. For a result of 5, the cursor goes to row 5, cell 0.
            If insertedRowIndex > -1 Then
                flexSheet.ActivePosition = New MPosition(insertedRowIndex, 0, 0)
            End If

            ' 再描画を開始
            flexSheet.Select()
            flexSheet.Redraw = True

            ' 編集モードに戻す
            If changeMode Then
                flexSheet.EditType = EditType.Editor
            End If

        Catch ex As Pap05Exception
            ' 例外をキャッチした場合、エラー表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally
            ' 処理区分(F6ファンクション)
            isFunctionShoriKbn = False

        End Try
    End Sub

    ''' <summary>
    '''   明細部にフォーカスがある場合は行を挿入します
    ''' </summary>
    Private Sub frmHtsB08x01_F7KeyDown() Handles Me.F7KeyDown

        Try
            ' アクティブコントロールがスプレッドでない場合は以降処理を行わない
            Dim flexSheet As JalnorexMultiRowSheetEx
            ' The same sheet guard, date check and edit-mode handling as in F6 apply here; only
            ' the row call and the extra Enter below differ.
            If TypeOf Me.ActiveControl IsNot JalnorexMultiRowSheetEx Then
                Return
            End If
            flexSheet = DirectCast(Me.ActiveControl, JalnorexMultiRowSheetEx)
            Dim activePosition As MPosition = flexSheet.ActivePosition

            ' 日付チェック
            Dim changeMode As Boolean = IsNeedValidDate(flexSheet)
            If changeMode AndAlso -1 < ValidDateBySheet(flexSheet, False, activePosition) Then
                flexSheet.Controller.ShowTip(activePosition)
                Return
            End If

            ' 処理区分(F7ファンクション)
            isFunctionShoriKbn = True

            ' 編集モードを抜ける
            If changeMode Then
                flexSheet.EditType = EditType.None
                flexSheet.KeyAction(MKeyAction.Enter)
            End If

            ' 再描画を停止
            flexSheet.Redraw = False
            Me.btnAffirmation.Focus()

            ' 行の挿入
            Dim insertedRowIndex As Integer = HtsCommon.InsertFlexibleMRow(flexSheet)
            If insertedRowIndex > -1 Then
                flexSheet.ActivePosition = New MPosition(insertedRowIndex, 0, 0)
                ' Unlike F6, Enter is sent once more after the cursor is moved to the inserted
                ' row.
                flexSheet.KeyAction(MKeyAction.Enter)
            End If

            ' 再描画を開始
            flexSheet.Select()
            flexSheet.Redraw = True

            ' 編集モードに戻す
            If changeMode Then
                flexSheet.EditType = EditType.Editor
            End If

        Catch ex As Exception
            ' 例外をキャッチした場合、エラー表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally
            ' 処理区分(F7ファンクション)
            isFunctionShoriKbn = False

        End Try
    End Sub

    ''' <summary>
    '''   明細部にフォーカスがある場合は行を削除します<br/>
    '''   (最低行数を下回る削除操作は行わない)
    ''' </summary>
    Private Sub frmHtsB08x01_F8KeyDown() Handles Me.F8KeyDown

        Try
            ' アクティブコントロールがスプレッドでない場合は以降処理を行わない
            Dim flexSheet As JalnorexMultiRowSheetEx
            ' The sheet check comes before the confirmation, so no dialog appears when focus is
            ' outside a sheet. A Cancel returns before isFunctionShoriKbn is set, and Finally then
            ' just sets it to False again.
            If TypeOf Me.ActiveControl IsNot JalnorexMultiRowSheetEx Then
                Return
            End If

            ' 確認メッセージ表示
            If UIUtil.ShowInfomationMessage("行を削除します。", _
                                               MessageBoxButtons.OKCancel, _
                                               MessageBoxIcon.Information, _
                                               False) = Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            ' Unlike F6 and F7, the delete is not stopped by a failing date. checkFlg only decides
            ' whether edit mode is toggled and whether cell errors are cleared.
            flexSheet = DirectCast(Me.ActiveControl, JalnorexMultiRowSheetEx)

            ' 日付チェック
            Dim checkFlg As Boolean = IsNeedValidDate(flexSheet)

            ' 処理区分(F8ファンクション)
            isFunctionShoriKbn = True

            ' 編集モードを抜ける
            If checkFlg Then
                flexSheet.EditType = EditType.None
                flexSheet.KeyAction(MKeyAction.Enter)
            End If

            ' 再描画を停止
            flexSheet.Redraw = False
            Me.btnAffirmation.Focus()

            ' セルのエラー表示を解除する
            If checkFlg Then
                ' Cell error marks are cleared after the editor is closed and before
                ' DeleteFlexibleMRow changes the rows.
                ClearCellError(flexSheet)
            End If

            ' 行の削除
            Dim returnIndex As Integer = HtsCommon.DeleteFlexibleMRow(flexSheet, MeisaiDefaultCount)
            ' MeisaiDefaultCount is passed as the row floor, so, per the summary, a delete that
            ' would go below it is not done. A result of -1 leaves the active position where it
            ' was.
            If returnIndex > -1 Then
                flexSheet.ActivePosition = New MPosition(returnIndex, 0, 0)
            End If

            ' 再描画を開始
            flexSheet.Select()
            flexSheet.Redraw = True

            ' 編集モードを戻す
            If checkFlg Then
                ' Edit mode is put back before CalcBeppyoHtsB08x01 runs on the changed row set. An
                ' exception from that calculation is shown by the same Catch, and the flag is
                ' still cleared.
                flexSheet.EditType = EditType.Editor
            End If

            ' 計算処理
            CalcBeppyoHtsB08x01()

        Catch ex As Exception
            ' 例外をキャッチした場合、エラー表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally
            ' 処理区分(F8ファンクション)
            isFunctionShoriKbn = False

        End Try
    End Sub

#End Region

#Region "SF6、SF7、SF8キー押下イベント"
    ''' <summary>
    '''    前頁<br/>
    '''    フロント画面の前頁ボタンと同じ
    ''' </summary>
    Private Sub frmHtsB08x01_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If TypeOf Me.ActiveControl Is JalnorexMultiRowSheetEx Then
                ' PageScroll(True) pages backward, matching the previous-page summary, while SF7
                ' passes False to page forward.
                DirectCast(Me.ActiveControl, JalnorexMultiRowSheetEx).Controller.PageScroll(True)
            End If
        Catch ex As Exception
            ' 例外をキャッチした場合、エラー表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''    次頁<br/>
    '''    フロント画面の次頁ボタンと同じ
    ''' </summary>
    Private Sub frmHtsB08x01_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If TypeOf Me.ActiveControl Is JalnorexMultiRowSheetEx Then
                DirectCast(Me.ActiveControl, JalnorexMultiRowSheetEx).Controller.PageScroll(False)
            End If
        Catch ex As Exception
            ' 例外をキャッチした場合、エラー表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''   選択されている行を複写し下に追加します。<br/>
    '''   同じ行を複数追加したい場合に使用します
    ''' </summary>
    Private Sub frmHtsB08x01_SF8KeyDown() Handles Me.SF8KeyDown

        Try
            ' アクティブコントロールがスプレッドでない場合は以降処理を行わない
            Dim flexSheet As JalnorexMultiRowSheetEx
            If TypeOf Me.ActiveControl IsNot JalnorexMultiRowSheetEx Then
                Return
            End If
            ' As in F8, checkFlg only controls edit-mode toggling and error clearing, so the copy
            ' goes ahead even where the date would fail the check.
            flexSheet = DirectCast(Me.ActiveControl, JalnorexMultiRowSheetEx)

            ' 日付チェック
            Dim checkFlg As Boolean = IsNeedValidDate(flexSheet)

            ' 処理区分(SF8ファンクション)
            isFunctionShoriKbn = True

            ' 編集モードを抜ける
            If checkFlg Then
                flexSheet.EditType = EditType.None
                flexSheet.KeyAction(MKeyAction.Enter)
            End If

            ' 再描画を停止
            flexSheet.Redraw = False
            Me.btnAffirmation.Focus()

            ' セルのエラー表示を解除する
            If checkFlg Then
                ClearCellError(flexSheet)
            End If

            ' 行のコピー
            Dim activeIndex As Integer = HtsCommon.CopyFlexibleMRow(flexSheet)
            ' CopyFlexibleMRow returns the index to activate, or -1 to keep the current cell. The
            ' totals are then recalculated just as after a delete.
            If activeIndex > -1 Then
                flexSheet.ActivePosition = New MPosition(activeIndex, 0, 0)
            End If

            ' 再描画を開始
            flexSheet.Select()
            flexSheet.Redraw = True

            ' 編集モードに戻す
            If checkFlg Then
                flexSheet.EditType = EditType.Editor
            End If

            ' 計算処理
            CalcBeppyoHtsB08x01()

        Catch ex As Exception
            ' 例外をキャッチした場合、エラー表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally
            ' 処理区分(SF8ファンクション)
            isFunctionShoriKbn = False

        End Try
    End Sub

    ''' <summary>
    '''   ボタン(btnHtsB06x01Inyo)押下
    ''' </summary>
    Private Sub btnHtsB06x01Inyo_Click()
        ' The button reuses the SF9 handler, which has its own Catch and Finally, so the import,
        ' focus restore and helper-column cleanup behave the same from either entry point.
        Try
            ' 印字データ設定処理
            frmHtsB08x01_SF9KeyDown()

        Catch ex As Exception
            ' 例外をキャッチした場合、エラー表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''    印字データ設定処理
    ''' </summary>
    Private Sub frmHtsB08x01_SF9KeyDown() Handles Me.SF9KeyDown

        Try
            ' 処理区分(印字ボタン押下ファンクション)
            isFunctionShoriKbn = True

            ' クリック元のコントロールを退避
            Dim ctl As Windows.Forms.Control = Me.ActiveControl
            ' The control that was active is saved first and is given focus again after SetData
            ' refreshes the screen.
            Me.btnAffirmation.Focus()

            ' kobetsuData and kambenData are the HtsB06x01 sources. Each of the four passes below
            ' selects rows from both of them by InyoKbn.
            Dim kobetsuData As HtsB06x01KobetsuMeisaiData = ShinkokushoInputData.HtsB06x01KobetsuMeisaiData
            Dim kambenData As HtsB06x01KambenMeisaiData = ShinkokushoInputData.HtsB06x01KambenMeisaiData
            Dim inyoKbnRows() As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow
            Dim inyoKbnRows2() As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow

            ' 一覧表示
            Me.GetDataHishihaiMeisai(True)
            ' 退避
            Dim tempHishihai As HtsB08x01HishihaiMeisaiData = DirectCast(ShinkokushoInputData.HtsB08x01HishihaiMeisaiData.Copy(), HtsB08x01HishihaiMeisaiData)
            ' Rows are merged into a Copy, so ShinkokushoInputData keeps its current set until the
            ' assignment below, and an exception midway leaves it untouched. A DataColumn can
            ' belong to only one table at a time, which is why the helper column is removed before
            ' the copy is stored, and removed again in Finally if it is still attached.
            tempHishihai.M_HtsB08x01HishihaiMeisai.Columns.Add(columnInyoSetKbnHishihai)
            ' CaseSensitive makes string comparisons in this table's filters and searches
            ' case-sensitive while the helper column is in use.
            tempHishihai.M_HtsB08x01HishihaiMeisai.CaseSensitive = True
            ' 第六表の一 【Ⅱ 上場株式等以外の株式の譲渡又は取得】.【1 金融機関からの借入れ等がない状態で 譲渡した場合】
            inyoKbnRows = CType(kobetsuData.M_HtsB06x01KobetsuMeisai.Select("InyoKbn = '4'", B06x01Sort), HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow())
            inyoKbnRows2 = CType(kambenData.M_HtsB06x01KambenMeisai.Select("InyoKbn = '4'", B06x01Sort), HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow())
            ' Kobetsu rows are merged before kamben rows, and each row passes only MeigaraName and
            ' ShunyuKin.
            For Each kbnRow As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow In inyoKbnRows
                InyoDataHishihaiMeisai(tempHishihai, kbnRow.MeigaraName, kbnRow.ShunyuKin)
            Next
            For Each kbnRow As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow In inyoKbnRows2
                InyoDataHishihaiMeisai(tempHishihai, kbnRow.MeigaraName, kbnRow.ShunyuKin)
            Next
            ' 退避を除く
            tempHishihai.M_HtsB08x01HishihaiMeisai.Columns.Remove(columnInyoSetKbnHishihai)
            ' The stored set is replaced only after every InyoKbn '4' row was merged and the
            ' helper column was taken off.
            ShinkokushoInputData.HtsB08x01HishihaiMeisaiData = tempHishihai

            ' 一覧表示
            Me.GetDataOtherMeisai(True)
            ' 退避
            Dim tempOther As HtsB08x01OtherMeisaiData = DirectCast(ShinkokushoInputData.HtsB08x01OtherMeisaiData.Copy(), HtsB08x01OtherMeisaiData)
            ' The same pattern as the first pass is used, with InyoKbn '3' rows going to the Other
            ' data set and its own helper column.
            tempOther.M_HtsB08x01OtherMeisai.Columns.Add(columnInyoSetKbnOther)
            tempOther.M_HtsB08x01OtherMeisai.CaseSensitive = True
            ' 第六表の一 【Ⅲ 店頭売買登録銘柄の株式等の譲渡又は取得】.【1 金融機関からの借入れ等がない状態で 譲渡した場合】
            inyoKbnRows = CType(kobetsuData.M_HtsB06x01KobetsuMeisai.Select("InyoKbn = '3'", B06x01Sort), HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow())
            inyoKbnRows2 = CType(kambenData.M_HtsB06x01KambenMeisai.Select("InyoKbn = '3'", B06x01Sort), HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow())
            For Each kbnRow As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow In inyoKbnRows
                InyoDataOtherMeisai(tempOther, kbnRow.MeigaraName, kbnRow.ShunyuKin)
            Next
            For Each kbnRow As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow In inyoKbnRows2
                InyoDataOtherMeisai(tempOther, kbnRow.MeigaraName, kbnRow.ShunyuKin)
            Next
            ' 退避を除く
            tempOther.M_HtsB08x01OtherMeisai.Columns.Remove(columnInyoSetKbnOther)
            ShinkokushoInputData.HtsB08x01OtherMeisaiData = tempOther

            ' 一覧表示
            Me.GetDataKankeiMeisai(True)
            ' 退避
            Dim tempKankei As HtsB08x01KankeiMeisaiData = DirectCast(ShinkokushoInputData.HtsB08x01KankeiMeisaiData.Copy(), HtsB08x01KankeiMeisaiData)
            ' InyoKbn '2' rows go to the Kankei data set, using the same copy, merge and replace
            ' steps.
            tempKankei.M_HtsB08x01KankeiMeisai.Columns.Add(columnInyoSetKbnKankei)
            tempKankei.M_HtsB08x01KankeiMeisai.CaseSensitive = True
            ' 第六表の一 【Ⅳ 発行法人に質権を設定した上で譲渡した場合等】.【1 金融機関からの借入れ等がない状態で 譲渡した場合】
            inyoKbnRows = CType(kobetsuData.M_HtsB06x01KobetsuMeisai.Select("InyoKbn = '2'", B06x01Sort), HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow())
            inyoKbnRows2 = CType(kambenData.M_HtsB06x01KambenMeisai.Select("InyoKbn = '2'", B06x01Sort), HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow())
            For Each kbnRow As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow In inyoKbnRows
                InyoDataKankeiMeisai(tempKankei, kbnRow.MeigaraName, kbnRow.ShunyuKin)
            Next
            For Each kbnRow As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow In inyoKbnRows2
                InyoDataKankeiMeisai(tempKankei, kbnRow.MeigaraName, kbnRow.ShunyuKin)
            Next
            ' 退避を除く
            tempKankei.M_HtsB08x01KankeiMeisai.Columns.Remove(columnInyoSetKbnKankei)
            ShinkokushoInputData.HtsB08x01KankeiMeisaiData = tempKankei

            ' 一覧表示
            Me.GetDataRenketsuMeisai(True)
            ' 退避
            Dim tempRenketsu As HtsB08x01RenketsuMeisaiData = DirectCast(ShinkokushoInputData.HtsB08x01RenketsuMeisaiData.Copy(), HtsB08x01RenketsuMeisaiData)
            ' InyoKbn '1' rows go to the Renketsu data set, the last of the four passes.
            tempRenketsu.M_HtsB08x01RenketsuMeisai.Columns.Add(columnInyoSetKbnRenketsu)
            tempRenketsu.M_HtsB08x01RenketsuMeisai.CaseSensitive = True
            ' 第六表の一 【Ⅴ 連結法人に株式等を譲渡した場合】.【1 金融機関からの借入れ等がない状態で 譲渡した場合】
            inyoKbnRows = CType(kobetsuData.M_HtsB06x01KobetsuMeisai.Select("InyoKbn = '1'", B06x01Sort), HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow())
            inyoKbnRows2 = CType(kambenData.M_HtsB06x01KambenMeisai.Select("InyoKbn = '1'", B06x01Sort), HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow())
            For Each kbnRow As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow In inyoKbnRows
                InyoDataRenketsuMeisai(tempRenketsu, kbnRow.MeigaraName, kbnRow.ShunyuKin)
            Next
            For Each kbnRow As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow In inyoKbnRows2
                InyoDataRenketsuMeisai(tempRenketsu, kbnRow.MeigaraName, kbnRow.ShunyuKin)
            Next
            ' 退避を除く
            tempRenketsu.M_HtsB08x01RenketsuMeisai.Columns.Remove(columnInyoSetKbnRenketsu)
            ' Once all four sets are replaced, the whole input is converted by
            ' ToDataSetShinkokushoData and sent to CalcBeppyo. Using disposes the response after
            ' SetCalcData has applied it to ShinkokushoInputData. SetData then shows the
            ' recalculated values, focus returns to the saved control, and the success message
            ' appears only if every step succeeded.
            ShinkokushoInputData.HtsB08x01RenketsuMeisaiData = tempRenketsu

            ' センター計算処理
            Using responseData As DataSet = New HtsB08x01CalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
                ' ｾﾝﾀｰ返戻値を設定(別表取得)
                HtsCommon.SetCalcData(responseData, ShinkokushoInputData)
            End Using

            ' エディットデータ設定
            Me.SetData()

            ' クリック元のコントロールにフォーカスを戻す
            ctl.Focus()

            ' 成功メッセージを表示する
            UIUtil.ShowMessage(UserContext, "Hts_Inf_InyoFinished", "", "", "", "", "", "")

        Catch ex As Exception
            '例外をキャッチした場合、エラー表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' 処理区分(印字ボタン押下ファンクション)
            isFunctionShoriKbn = False
            ' 退避列が残っている場合は除く
            If columnInyoSetKbnHishihai.Table IsNot Nothing Then columnInyoSetKbnHishihai.Table.Columns.Remove(columnInyoSetKbnHishihai)
            ' These checks, together with the one just above, detach any helper column still held
            ' by a table, which happens when an exception came between Columns.Add and
            ' Columns.Remove. Without this, the next import's Columns.Add would fail because the
            ' column already belongs to a table.
            If columnInyoSetKbnOther.Table IsNot Nothing Then columnInyoSetKbnOther.Table.Columns.Remove(columnInyoSetKbnOther)
            If columnInyoSetKbnKankei.Table IsNot Nothing Then columnInyoSetKbnKankei.Table.Columns.Remove(columnInyoSetKbnKankei)
            If columnInyoSetKbnRenketsu.Table IsNot Nothing Then columnInyoSetKbnRenketsu.Table.Columns.Remove(columnInyoSetKbnRenketsu)
        End Try
    End Sub
#End Region

#Region "プライベートメソッド"
    ''' <summary>
    '''   エディット部にデータを設定します.
    ''' </summary>
    Private Sub SetData()
        ' データ復元中（onchangeイベントが発生しない制御）
        Me.IsSettingData = True

        ' データセット
        SetDataHtsB08x01()                                      ' 別表八の一付表
        ' The section setters run after the main setter and in the reverse of the order in which
        ' SF9 imports the sections. All of them run before IsSettingData is cleared.
        SetDataRenketsuMeisai()                                 ' 第八表の一付表 【Ⅴ 連結法人に株式等を譲渡した場合】
        SetDataKankeiMeisai()                                   ' 第八表の一付表 【Ⅳ 発行法人に質権を設定した上で譲渡した場合等】
        SetDataOtherMeisai()                                    ' 第八表の一付表 【Ⅲ 店頭売買登録銘柄の株式等の譲渡又は取得】
        SetDataHishihaiMeisai()                                 ' 第八表の一付表 【Ⅱ 上場株式等以外の株式の譲渡又は取得】

        ' データ復元終了（onchangeイベントが発生する制御）
        Me.IsSettingData = False
    End Sub
#End Region


End Class
