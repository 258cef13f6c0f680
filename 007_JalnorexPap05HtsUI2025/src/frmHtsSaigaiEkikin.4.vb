' Handles the function keys, focus and validation events of the frmHtsSaigaiEkikin form, and loads
' its stored record into the controls. The detail sheet holds blocks of ColumnCount columns that
' start at column 8. F6 appends a block or jumps to an empty one, F7 inserts a block, F8 deletes
' one, and SF6/SF7 scroll through the blocks. The add, insert and delete handlers clear the row 4
' and 5 cell errors of every block before changing columns, and they hold isFunctionShoriKbn up
' until their Finally. Amount edits, overwrite toggles and the checkbox lead to CalcBeppyo, while
' SetData raises IsSettingData so that loading does not trigger the guarded handlers.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input

Partial Public Class frmHtsSaigaiEkikin
    Inherits frmHtsTreePageBase

#Region " F6、F7、F8、SF6、SF7キー押下処理(明細) "
    ''' <summary>
    ''' F6キー押下時の処理(明細)(列追加)を行います。
    ''' </summary>
    Private Sub shtSaigaiEkikinMeisai_F6KeyDown() Handles Me.F6KeyDown
        ' Stops when F6 is disabled, then stops again if ValidDateBySheet returns 0 or more for
        ' the current cell, so only a negative result lets the add go ahead.
        Try
            'F6・F7・F8・SF6・SF7キーが使用不可の場合処理を終了します
            If Me.UclBaseFunction.F6Enabled = False Then
                Exit Sub
            End If

            '日付チェック処理
            If 0 <= ValidDateBySheet(False, Me.shtSaigaiEkikinMeisai.ActivePosition) Then
                Exit Sub
            End If

            '------------------------
            '本処理(fromは更新中フラグON)
            '------------------------
            Me.isFunctionShoriKbn = True

            '空いている列が見つかった場合はその列に移動する
            Dim targetColumn As Integer = 8
            ' Detail blocks start at column 8 and repeat every ColumnCount columns, and the first
            ' block for which IsBlankColumnTsuika is True gets the cursor instead of a new block
            ' being added. Example: with ColumnCount 8 and MaxColumns 32, columns 8, 16 and 24 are
            ' checked.
            For i As Integer = targetColumn To Me.shtSaigaiEkikinMeisai.MaxColumns - 1 Step ColumnCount
                If Me.IsBlankColumnTsuika(i) Then
                    Me.shtSaigaiEkikinMeisai.ActivePosition = New Position(i, 0)
                    ' This exit comes before Redraw is switched off, so nothing needs restoring,
                    ' and Finally still lowers isFunctionShoriKbn.
                    Exit Sub
                End If
            Next

            'シートからフォーカスを外す
            Me.btnAffirmation.Focus()
            '再描画を無効にする
            Me.shtSaigaiEkikinMeisai.Redraw = False

            '明細の件数を取得する
            Dim pageCount As Integer = Me.shtSaigaiEkikinMeisai.MaxColumns / ColumnCount
            ' The / operator gives a Double that is rounded into pageCount, which is exact when
            ' MaxColumns is a multiple of ColumnCount. pageCount includes columns 0 to 7, so the
            ' loop runs pageCount - 1 times, once per block from column 8. Example: with
            ' MaxColumns 32 and ColumnCount 8, pageCount is 4 and errors are cleared in the blocks
            ' at 8, 16 and 24.
            Dim intColumn As Integer = 8

            '各明細列のエラー情報をクリアする
            For k As Integer = 0 To pageCount - 2
                ' In each block, rows 4 and 5 at offsets 0, 2, 4 and 6 are cleared, which are the
                ' same eight cells that the F7 and F8 handlers clear.
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 2, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 4, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 6, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 2, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 4, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 6, 5))
                intColumn += ColumnCount
            Next

            ' The same KeyAction value is sent here and again after InitCell, so it brackets the
            ' resize and copy.
            Me.shtSaigaiEkikinMeisai.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))

            '列の追加
            Me.shtSaigaiEkikinMeisai.MaxColumns += ColumnCount
            ' Once MaxColumns grows, the new block takes the last ColumnCount columns. Columns 8
            ' to 15 over all rows, the first detail block, are copied there with
            ' DataTransferMode.All so that its cell settings carry over. Example: with ColumnCount
            ' 8, 32 columns become 40 and columns 8 to 15 are copied to columns 32 to 39.
            Me.shtSaigaiEkikinMeisai.Copy(New Range(8, 0, 7 + 8, Me.shtSaigaiEkikinMeisai.MaxRows - 1), New Position(Me.shtSaigaiEkikinMeisai.MaxColumns - ColumnCount, 0), DataTransferMode.All)

            '明細列幅の調整
            For j As Integer = 0 To 7
                ' Widths for the last eight columns come from columns 0 to 7: j = 0 sets column
                ' MaxColumns - 8 and j = 7 sets column MaxColumns - 1.
                Me.shtSaigaiEkikinMeisai.Columns(Me.shtSaigaiEkikinMeisai.MaxColumns - (8 - j)).Width = Me.shtSaigaiEkikinMeisai.Columns(j).Width
            Next

            '初期化処理
            Me.shtSaigaiEkikinMeisai.Controller.InitCell()

            Me.shtSaigaiEkikinMeisai.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))
            ' Focus returns to the sheet, having been parked on btnAffirmation during the change,
            ' and then Redraw is restored before the cursor moves to row 0 of the new block.
            Me.shtSaigaiEkikinMeisai.Select()

            '再描画を有効にする
            Me.shtSaigaiEkikinMeisai.Redraw = True

            '追加した明細列にカレントセルを移動する
            Me.shtSaigaiEkikinMeisai.ActivePosition = New Position(Me.shtSaigaiEkikinMeisai.MaxColumns - ColumnCount, 0)

        Catch ex As Exception
            ' Any failure is shown in a message box instead of being propagated, and Finally
            ' lowers isFunctionShoriKbn either way.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '------------------------
            '後処理(fromは更新中フラグOFF)
            '------------------------
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F7キー押下時の処理(明細)(列挿入)を行います。
    ''' </summary>
    Private Sub shtSaigaiEkikinMeisai_F7KeyDown() Handles Me.F7KeyDown
        ' Uses the same gating as F6: it stops when F7 is disabled or when ValidDateBySheet
        ' returns a non-negative result for the current cell.
        Try
            'F6・F7・F8・SF6・SF7キーが使用不可の場合処理を終了する
            If Me.UclBaseFunction.F7Enabled = False Then
                Exit Sub
            End If

            '日付チェック処理
            If 0 <= ValidDateBySheet(False, Me.shtSaigaiEkikinMeisai.ActivePosition) Then
                Exit Sub
            End If

            '再描画を無効にする
            Me.shtSaigaiEkikinMeisai.Redraw = False
            '明細の件数を取得する
            Dim pageCnt As Integer = Me.shtSaigaiEkikinMeisai.MaxColumns / ColumnCount
            ' Errors are cleared while redraw is suspended and the flag is still off, so
            ' isFunctionShoriKbn is raised only around the insertion itself.
            Dim targetColumn As Integer = 8
            '各明細列のエラー情報をクリアする
            For i As Integer = 0 To pageCnt - 2
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(targetColumn, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(targetColumn + 2, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(targetColumn + 4, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(targetColumn + 6, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(targetColumn, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(targetColumn + 2, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(targetColumn + 4, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(targetColumn + 6, 5))
                targetColumn += ColumnCount
            Next
            '再描画を有効にする
            Me.shtSaigaiEkikinMeisai.Redraw = True

            '------------------------
            '本処理(fromは更新中フラグON)
            '------------------------
            Me.isFunctionShoriKbn = True
            ' InsertColumn receives the first detail column, 8, and its return value is used
            ' directly as the cursor column in row 0.
            Dim result As Integer = HtsCommon.InsertColumn(Me, Me.shtSaigaiEkikinMeisai, 8)
            Me.shtSaigaiEkikinMeisai.ActivePosition = New Position(result, 0)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '------------------------
            '後処理(fromは更新中フラグOFF)
            '------------------------
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F8キー押下時の処理(明細)(列削除)を行います。
    ''' </summary>
    Private Sub shtSaigaiEkikinMeisai_F8KeyDown() Handles Me.F8KeyDown
        ' Unlike F6 and F7, deletion does no date check and only needs F8 to be enabled. The
        ' cursor is saved before anything changes so that its date errors can be cleared
        ' afterwards.
        Try
            'F6・F7・F8・SF6・SF7キーが使用不可の場合処理を終了する
            If Me.UclBaseFunction.F8Enabled = False Then
                Exit Sub
            End If

            '------------------------
            '本処理(fromは更新中フラグON)
            '------------------------
            Me.isFunctionShoriKbn = True

            '削除前のカレントセルを退避しておく
            Dim curPos As Position = Me.shtSaigaiEkikinMeisai.ActivePosition
            '再描画を無効にする
            Me.shtSaigaiEkikinMeisai.Redraw = False
            '明細の件数を取得する
            Dim pageCount As Integer = Me.shtSaigaiEkikinMeisai.MaxColumns / ColumnCount
            Dim intColumn As Integer = 8
            '各明細列のエラー情報をクリアする
            For i As Integer = 0 To pageCount - 2
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 2, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 4, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 6, 4))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 2, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 4, 5))
                Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(intColumn + 6, 5))
                intColumn += ColumnCount
            Next
            '再描画を有効にする
            Me.shtSaigaiEkikinMeisai.Redraw = True

            '列の削除
            Dim resultColumn = HtsCommon.DeleteColumn(Me, Me.shtSaigaiEkikinMeisai, 8, 40)
            ' DeleteColumn receives column 8 and 40. A negative result means nothing was removed,
            ' so the cursor, the date errors and CalcBeppyo are left alone. On success the cursor
            ' moves to the returned column, the date errors at the position saved in curPos are
            ' cleared, and then CalcBeppyo runs.
            If 0 <= resultColumn Then
                '列を正常に削除した場合はカレント位置を設定する
                Me.shtSaigaiEkikinMeisai.ActivePosition = New Position(resultColumn, 0)

                '日付のエラー情報をクリアする
                Me.DateClearErrorBySheet(False, curPos)

                '別表項目再計算
                Me.CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '------------------------
            '後処理(fromは更新中フラグOFF)
            '------------------------
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' SF6キー押下時の処理(明細)を行います。
    ''' </summary>
    Private Sub shtSaigaiEkikinMeisai_SF6KeyDown() Handles Me.SF6KeyDown
        ' Scrolling only: this handler raises no flag, clears no errors and does no recalculation.
        Try
            'F6・F7・F8・SF6・SF7キーが使用不可の場合処理を終了する
            If Me.UclBaseFunction.SF6Enabled = False Then
                Exit Sub
            End If

            ' SF6 passes True with column 2 to PageScrollColumn, while SF7 passes False with
            ' column 8, and both pass -1.
            Dim scrollColumn As Integer = 2
            HtsCommon.PageScrollColumn(Me.shtSaigaiEkikinMeisai, True, scrollColumn, -1)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' SF7キー押下時の処理(明細)を行います。
    ''' </summary>
    Private Sub shtSaigaiEkikinMeisai_SF7KeyDown() Handles Me.SF7KeyDown
        ' Like SF6, this handler checks only its own Enabled flag before scrolling.
        Try
            'F6・F7・F8・SF6・SF7キーが使用不可の場合処理を終了する
            If Me.UclBaseFunction.SF7Enabled = False Then
                Exit Sub
            End If

            Dim scrollColumn As Integer = 8
            HtsCommon.PageScrollColumn(Me.shtSaigaiEkikinMeisai, False, scrollColumn, -1)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 特定項目遷移 "
    ''' <summary>
    ''' 「前期益金算入額」欄から明細のカレントセルを移動する処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    Private Sub txtZenkiEkikinSannyuGaku_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtZenkiEkikinSannyuGaku.KeyExit
        ' Only Tab and Enter move the cursor, to row 0 of detail column 8. Other exit keys keep
        ' the editor's default behaviour.
        Try
            If e.Key = ExitKeys.Tab OrElse
           e.Key = ExitKeys.Enter Then
                Me.shtSaigaiEkikinMeisai.ActivePosition = New Position(8, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " フォーカスインアウト "
    ''' <summary>
    ''' フォーカスインの時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    Private Sub ResultEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txtTorikuzushiGaku.Enter _
        , txtEkikinSannyuGaku.Enter _
        , txtYoTorikuzushiGaku.Enter _
        , txtLastTorikuzushiNendoGaku.Enter
        ' The four editors wired here are the ones whose IsOverWrite is loaded in SetDataBeppyo,
        ' so F5 is offered only while one of them has focus.
        Try
            Me.EstablishFunctionF5Button()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカスアウトの時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    Private Sub ResultEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txtTorikuzushiGaku.Leave _
        , txtEkikinSannyuGaku.Leave _
        , txtYoTorikuzushiGaku.Leave _
        , txtLastTorikuzushiNendoGaku.Leave
        ' Leaving any of the four editors withdraws F5, so the overwrite toggle cannot be reached
        ' from other controls.
        Try
            Me.CancellationFunctionF5Button()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書切替時の処理
    ''' </summary>
    Private Sub ResultEditor_OverWriteCheckedChanged() Handles _
            txtTorikuzushiGaku.OverWriteCheckedChanged _
        , txtEkikinSannyuGaku.OverWriteCheckedChanged _
        , txtYoTorikuzushiGaku.OverWriteCheckedChanged _
        , txtLastTorikuzushiNendoGaku.OverWriteCheckedChanged
        Try
            ' SetData keeps IsSettingData True while SetDataBeppyo assigns IsOverWrite, so a
            ' toggle caused by loading does not recalculate.
            If Me.IsSettingData = True Then Exit Sub

            ' The schedule is recalculated whichever mode the editor switches into, so a
            ' switch back to the calculated amount shows it recalculated.
            ' 別表再計算
            Me.CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " フォーカスOut(金額に変更があった場合別表再計算を行う) "
    ''' <summary>
    ''' フォーカスアウト時に値が変化した場合別表再計算
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    Private Sub NumericEditor_Validated(ByVal sender As Object,
                                        ByVal e As System.EventArgs) Handles _
            txtTorikuzushiGaku.Validated _
          , txtHokenkinHotenGaku.Validated _
          , txtEkikinSannyuGaku.Validated _
          , txtYoTorikuzushiGaku.Validated _
          , txtLastTorikuzushiNendoGaku.Validated _
          , txtKishuGenzaiGaku.Validated _
          , txtZeimuKeisanTokubetsuGaku.Validated _
          , txtShuzenTorikuzushiGaku.Validated _
          , txtShuzenIgaiTorikuzushiGaku.Validated _
          , txtZenkiEkikinSannyuGaku.Validated

        Try

            ' Every handled control is cast to EditBase, and its Modified flag tells whether the
            ' amount changed since it was last validated.
            Dim txt As EditBase = CType(sender, EditBase)
            If txt.Modified Then
                ' 別表再計算
                Me.CalcBeppyo()
            End If
            ' Modified is reset after every validation, whether or not a recalculation ran, so
            ' leaving the editor again without an edit triggers no second CalcBeppyo. This handler
            ' makes no IsSettingData check.
            txt.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 「当期中に取り崩している欠損等の金額」チェックボックス変更イベント "
    ''' <summary>
    ''' 期間中全欠損に伴い取り崩している欠損等の金額のチェックボックスを更新した時に、
    '''  金額を再計算します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    Private Sub chkLastTorikuzushiNendoKbn_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkLastTorikuzushiNendoKbn.CheckedChanged
        Try
            ' SetDataBeppyo sets Checked from LastTorikuzushiNendoKbn while IsSettingData is True,
            ' and this guard keeps that load from recalculating.
            If Me.IsSettingData = True Then Exit Sub

            '別表再計算
            Me.CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " ファンクションキー制御 "
    ''' <summary>
    ''' ボタンでの入力支援ファンクションを使用可能にする
    ''' </summary>
    Private Sub EstablishFunctionButton()
        'ファンクション
        With Me.UclBaseFunction
            ' The F6, F7, F8, SF6 and SF7 handlers each check their Enabled flag first, so this
            ' method and CancellationFunctionButton decide whether those keys act at all.
            .F6KeyText = "列追加"
            .F7KeyText = "列挿入"
            .F8KeyText = "列削除"
            .SF6KeyText = "明細前進"
            .SF7KeyText = "明細後退"

            .F6Enabled = True
            .F7Enabled = True
            .F8Enabled = True
            .SF6Enabled = True
            .SF7Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' ボタンでの入力支援ファンクションを使用不能にする
    ''' </summary>
    Private Sub CancellationFunctionButton()

        'ファンクション
        With Me.UclBaseFunction
            ' Blank labels together with the False flags below make each of those handlers exit at
            ' once.
            .F6KeyText = ""
            .F7KeyText = ""
            .F8KeyText = ""
            .SF6KeyText = ""
            .SF7KeyText = ""

            .F6Enabled = False
            .F7Enabled = False
            .F8Enabled = False
            .SF6Enabled = False
            .SF7Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' 上書切替ファンクションを使用可能にする
    ''' </summary>
    Private Sub EstablishFunctionF5Button()
        With Me.UclBaseFunction
            ' F5 is labelled and enabled together here and cleared together in
            ' CancellationFunctionF5Button, driven by the Enter and Leave handlers of the four
            ' overwritable editors.
            .F5KeyText = "上書切替"
            .F5Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' 上書切替ファンクションを使用不能にする
    ''' </summary>
    Private Sub CancellationFunctionF5Button()
        With Me.UclBaseFunction
            .F5KeyText = ""
            .F5Enabled = False
        End With
    End Sub
#End Region

#Region " データをセットする処理 "

    ''' <summary>
    ''' データをセットする処理
    ''' </summary>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        'データセット中フラグセット
        IsSettingData = True

        ' The header record is loaded before the detail sheet, and isPageSelect goes only to
        ' SetDataMeisai. IsSettingData wraps both calls so that handlers guarded by it skip
        ' CalcBeppyo during the load.
        Me.SetDataBeppyo()
        Me.SetDataMeisai(isPageSelect)

        'データセット中フラグ解除
        IsSettingData = False

    End Sub

    ''' <summary>
    ''' 別表情報をセットする処理
    ''' </summary>
    Private Sub SetDataBeppyo()

        ' Only row 0 of M_HtsSaigaiEkikin is read, so the table must hold at least one row or the
        ' indexer throws. Values are assigned to DBValue as stored, with no recalculation here.
        Dim record As HtsSaigaiEkikinData.M_HtsSaigaiEkikinRow = Me.ShinkokushoInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin(0)

        '------------------------------------------------------------
        '災害発生年月日
        '------------------------------------------------------------
        txtSaigaiDate.DBValue = record.NSaigaiDate
        '------------------------------------------------------------
        '災害発生から1年を経過する日
        '------------------------------------------------------------
        txtSaigaiAfter1YearDate.DBValue = record.NSaigaiAfter1YearDate

        '------------------------------------------------------------
        '修繕完了が遅れた年度（自・至）
        '------------------------------------------------------------
        txtShuzenLateKanryoNendoFrom.DBValue = record.NShuzenLateKanryoNendoFrom
        ' The from and to values are copied independently, and no order between them is checked
        ' here.
        txtShuzenLateKanryoNendoTo.DBValue = record.NShuzenLateKanryoNendoTo
        '------------------------------------------------------------
        '取崩額
        '------------------------------------------------------------
        txtTorikuzushiGaku.DBValue = record.NTorikuzushiGaku
        ' IsOverWrite takes the stored TorikuzushiGakuKbn, which restores the editor's overwrite
        ' mode along with its amount.
        txtTorikuzushiGaku.IsOverWrite = record.TorikuzushiGakuKbn
        '------------------------------------------------------------
        '保険金等による補てん額
        '------------------------------------------------------------
        txtHokenkinHotenGaku.DBValue = record.NHokenkinHotenGaku
        '------------------------------------------------------------
        '最終取崩年度の取崩額
        '------------------------------------------------------------
        chkLastTorikuzushiNendoKbn.Checked = record.LastTorikuzushiNendoKbn
        ' Checked is set before the amount and its overwrite mode, and the checkbox handler does
        ' nothing while IsSettingData is True.
        txtLastTorikuzushiNendoGaku.DBValue = record.NLastTorikuzushiNendoGaku
        txtLastTorikuzushiNendoGaku.IsOverWrite = record.LastTorikuzushiNendoGakuKbn
        '------------------------------------------------------------
        '要取崩額
        '------------------------------------------------------------
        txtYoTorikuzushiGaku.DBValue = record.NYoTorikuzushiGaku
        txtYoTorikuzushiGaku.IsOverWrite = record.YoTorikuzushiGakuKbn
        '------------------------------------------------------------
        '益金算入額
        '------------------------------------------------------------
        txtEkikinSannyuGaku.DBValue = record.NEkikinSannyuGaku
        ' Of the editors loaded in this method, only txtTorikuzushiGaku,
        ' txtLastTorikuzushiNendoGaku, txtYoTorikuzushiGaku and txtEkikinSannyuGaku get an
        ' overwrite mode. The amounts that follow are assigned value only.
        txtEkikinSannyuGaku.IsOverWrite = record.EkikinSannyuGakuKbn
        '------------------------------------------------------------
        '税務計算上の特別勘定の金額
        '------------------------------------------------------------
        txtZeimuKeisanTokubetsuGaku.DBValue = record.NZeimuKeisanTokubetsuGaku

        '------------------------------------------------------------
        '期首現在額
        '------------------------------------------------------------
        txtKishuGenzaiGaku.DBValue = record.NKishuGenzaiGaku
        '------------------------------------------------------------
        '修繕に係る取崩額
        '------------------------------------------------------------
        txtShuzenTorikuzushiGaku.DBValue = record.NShuzenTorikuzushiGaku
        '------------------------------------------------------------
        '修繕以外に係る取崩額
        '------------------------------------------------------------
        txtShuzenIgaiTorikuzushiGaku.DBValue = record.NShuzenIgaiTorikuzushiGaku
        '------------------------------------------------------------
        '当期取崩額の合計
        '------------------------------------------------------------
        txtTokiTorikuzushiTotal.DBValue = record.NTokiTorikuzushiTotal
        '------------------------------------------------------------
        '差引期末現在額
        '------------------------------------------------------------
        txtSashihikiKimatsuGenzaiGaku.DBValue = record.NSashihikiKimatsuGenzaiGaku

        '------------------------------------------------------------
        '前期益金算入額
        '------------------------------------------------------------
        txtZenkiEkikinSannyuGaku.DBValue = record.NZenkiEkikinSannyuGaku
        '------------------------------------------------------------
        '当期益金算入額
        '------------------------------------------------------------
        txtTokiEkikinSannyuGaku.DBValue = record.NTokiEkikinSannyuGaku
        '------------------------------------------------------------
        '期末災害特別勘定残高
        '------------------------------------------------------------
        txtKimatsuSaigaiTokubetsuZandaka.DBValue = record.NKimatsuSaigaiTokubetsuZandaka
    End Sub

#End Region

End Class
