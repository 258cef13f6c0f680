' Wires up the load, key, focus and function-key events of a multi-row sheet, a set of amount text
' boxes and two option buttons on a tree page, and sends each edit that can change a total to
' CalcBeppyoHtsB14x02. At load the sheet template is rebuilt so the era cell uses a combo editor,
' and Enter and Tab navigation is set. F6, F7, F8 and Shift+F8 add, insert, delete or copy rows
' between SheetEditStrat and SheetEditEnd. Shift+F6 and Shift+F7 page-scroll the sheet.
' ValidDateBySheet returns a column index, and a result above -1 keeps focus in the sheet and
' blocks leaving or adding rows. Modified flags on the sheet and text boxes are cleared after each
' recalculation, so unchanged values do not trigger another total.
Imports System.IO
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmHtsB14x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "Plopertis"

    ''' <summary>
    ''' Gives the shared HtsData as HtsShinkokushoInputData. CType on a reference type throws
    ''' InvalidCastException if HtsData holds some other type, and gives Nothing if HtsData is
    ''' Nothing.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "初期処理"

#Region "formイベント"

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmHtsB14x02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The template is cloned, the era combo editor is placed in cell (1,0) of the clone, and
        ' the clone is saved to a memory stream and loaded back. The live sheet only picks up the
        ' new editor through LoadTemplate. The combo is sized from the current width of column 1.
        Try
            Me.btnAffirmation.MoveShiftEnter = False

#Region " 年号セルエディタ設定 "
            ' 基準年セルテンプレート作成
            Dim eraEditor As SuperiorComboEditor = HtsCommon.SheetEraComboBoxEditor(Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.GetColumnWidth(1))
            ' 現在のシートテンプレートをコピー
            Dim sheetTemp As Template = CType(Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Template.Clone(), Template)
            ' 年号セルのテンプレートを編集
            sheetTemp.Cells(1, 0).Editor = eraEditor
            ' 一時保存用ストリーム
            Dim memStr As New MemoryStream()
            ' シートテンプレートを一時ストリームに保存
            TemplateFileProcessor.Save(memStr, sheetTemp)
            ' 年号セルのみ入力規則設定を上書きしたテンプレートを読み込む
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.LoadTemplate(memStr)
#End Region

            ' エンター押下時の移動無効
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.IsFocusMoveOnEnter = False

            ' Tabキーでセル間を移動する
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.IsCellMoveOnTab = True

            ' Tab（SHIFT＋Tab）で行内のセル間を移動を無効にする
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.IsMoveOnTab = False

            ' Runs last, after the template reload and the navigation flags are set, so it acts on
            ' the final template.
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.InitCell()

        Catch ex As System.Exception
            ' Each handler in this form catches every exception and shows it through
            ' HtsCommon.GetErrorMessage, so no exception reaches the event source. A failed load
            ' still leaves the form open.
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "シートイベント"
    ''' <summary>
    ''' キーダウン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdKifukinKoekiShintakuShisyutsukinMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyDown
        Try
            ' Pressing Delete on the era column sets the cell value to Nothing. The same key is
            ' then still passed on to the shared handler below.
            If Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.Column = MeisaiColIndex.ShishutsuDateEra Then
                If e.KeyCode = Keys.Delete Then
                    Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActiveCell.Value = Nothing
                End If
            End If
            ' Every key, including Delete after the era cell was cleared, goes through the common
            ' multi-row key handling.
            HtsCommon.MRowSheetKeyDown(Me, Me.dgdKifukinKoekiShintakuShisyutsukinMeisai, e)
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' シートにFocusが入った時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdKifukinKoekiShintakuShisyutsukinMeisai_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKifukinKoekiShintakuShisyutsukinMeisai.Enter
        ' Enables the function keys when focus enters the sheet. They are disabled again in Leave
        ' and LeaveCell.
        Try
            ' ファンクションキーの設定
            EnabledFunction()   ''F6キー押下可能
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' シートからFocusが出た時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdKifukinKoekiShintakuShisyutsukinMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKifukinKoekiShintakuShisyutsukinMeisai.Leave
        Try

            ' Checks the date at the current position. A result above -1 puts focus back on the
            ' sheet and returns before DisabledFunction, so the function keys stay enabled while
            ' the user must correct the date.
            If Me.ValidDateBySheet(False, Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition) > -1 Then
                ' フォーカスを残す
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Focus()
                Return
            End If

            ' ファンクションキーの設定
            DisabledFunction()   ''F6キー押下不可

            With Me.dgdKifukinKoekiShintakuShisyutsukinMeisai
                '総額を集計する。
                If Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.Column = MeisaiColIndex.KifuGaku Then
                    ' The total is recalculated only when leaving the KifuGaku column with Redraw
                    ' on and the sheet marked Modified. Clearing Modified afterwards stops a later
                    ' leave from recomputing the same data.
                    If .Redraw = True AndAlso .Modified Then   '変更されてる場合
                        CalcBeppyoHtsB14x02()
                        .Modified = False
                    End If
                End If
            End With

        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' シートのCellにFocusが入った時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdKifukinKoekiShintakuShisyutsukinMeisai_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdKifukinKoekiShintakuShisyutsukinMeisai.EnteredCell
        ' Runs on each cell entry, so the function keys are re-enabled even after LeaveCell has
        ' disabled them.
        Try
            ' ファンクションキーの設定
            EnabledFunction()   ''F6キー押下可能

        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートのCellからFocusが出た時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdKifukinKoekiShintakuShisyutsukinMeisai_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdKifukinKoekiShintakuShisyutsukinMeisai.LeaveCell
        Try
            ' Passes True and the destination position, unlike Leave and the function keys, which
            ' pass False and the active position.
            Dim col As Integer = Me.ValidDateBySheet(True, e.NewPosition)
            ' On failure the move is redirected rather than cancelled. The new position keeps the
            ' current MRow and Row but takes the returned column. For example, active at MRow 3,
            ' Row 0 with a bad column 2 gives MPosition(3, 2, 0), so the cursor stays on that
            ' record.
            If col > -1 Then
                ' フォーカスを残す
                e.NewPosition = New MPosition(Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.MRow, col, Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.Row)
                Return
            End If
            ' ファンクションキーの設定
            DisabledFunction()   ''F6キー押下不可
            With Me.dgdKifukinKoekiShintakuShisyutsukinMeisai
                '総額を集計する。
                If .ActivePosition.Column = MeisaiColIndex.KifuGaku Then
                    ' Same recalculation rule as Leave: only for the KifuGaku column, only with
                    ' Redraw on, and only when the sheet was modified.
                    If .Redraw = True AndAlso .Modified Then   '変更されてる場合
                        CalcBeppyoHtsB14x02()
                        .Modified = False
                    End If
                End If
            End With
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " ファンクションキー制御 "

    ''' <summary>
    ''' F6キー押下の場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB14x02_F6KeyDown() Handles Me.F6KeyDown
        ' Adds a row at the end of the sheet. It does nothing if F6 is disabled or the current
        ' date fails the check. Because the early exits are inside Try, the Finally block runs
        ' SheetEditEnd on those paths too.
        Try
            ' ファンクションキーで利用できない時
            If FunctionControler.F6Enabled = False Then Exit Sub
            ' 行が変わったら、チェック対象
            If Me.ValidDateBySheet(False, Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition) > -1 Then Exit Sub

            SheetEditStrat()

            ' AddFlexibleMRow returns the index of the new record, or -1. On success the cursor
            ' goes to MPosition(rowIndex, 0, 0), the first cell of that record.
            Dim rowIndex As Integer = HtsCommon.AddFlexibleMRow(dgdKifukinKoekiShintakuShisyutsukinMeisai)
            If rowIndex > -1 Then
                '★追加した先頭行にアクティブ移動
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = New MPosition(rowIndex, 0, 0)
            End If
            ' 行追加後の処理
            Me.SetSohoGaitoEnable()

            ' Focus goes back to the sheet, so the user can type into the new row at once.
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Select()
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            SheetEditEnd()
        End Try
    End Sub

    ''' <summary>
    ''' F7キー押下の場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB14x02_F7KeyDown() Handles Me.F7KeyDown
        ' Same flow as F6, but the record is inserted through InsertFlexibleMRow instead of being
        ' appended.
        Try
            ' ファンクションキーで利用できない時
            If FunctionControler.F7Enabled = False Then Exit Sub
            ' 行が変わったら、チェック対象
            If Me.ValidDateBySheet(False, Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition) > -1 Then Exit Sub

            SheetEditStrat()

            ' A return value of -1 leaves the active position unchanged. SetSohoGaitoEnable is
            ' still called either way.
            Dim rowIndex As Integer = HtsCommon.InsertFlexibleMRow(dgdKifukinKoekiShintakuShisyutsukinMeisai)
            If rowIndex > -1 Then
                '★挿入した先頭行にアクティブ移動
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = New MPosition(rowIndex, 0, 0)
            End If
            ' 行追加後の処理
            Me.SetSohoGaitoEnable()

            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Select()
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            SheetEditEnd()
        End Try
    End Sub

    ''' <summary>
    ''' F8キー押下の場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB14x02_F8KeyDown() Handles Me.F8KeyDown
        ' Deletes the current record after the user confirms. Unlike F6 and F7, it does not call
        ' ValidDateBySheet first.
        Try
            ' ファンクションキーで利用できない時
            If FunctionControler.F8Enabled = False Then Exit Sub

            ' Choosing Cancel exits before SheetEditStrat is called, so nothing in the sheet is
            ' touched.
            If UIUtil.ShowInfomationMessage("行を削除します。", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, False) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            SheetEditStrat()

            ' Cell error marks are cleared before the delete.
            Me.ClearCellError()
            Dim rowIndex As Integer = HtsCommon.DeleteFlexibleMRow(dgdKifukinKoekiShintakuShisyutsukinMeisai, 10)
            If rowIndex > -1 Then
                '★挿入した先頭行にアクティブ移動
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = New MPosition(rowIndex, 0, 0)
            End If
            ' 行削除後の処理
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Select()
            ' The total is recalculated because the deleted record's amount no longer belongs in
            ' it.
            Me.CalcBeppyoHtsB14x02()
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            SheetEditEnd()
        End Try
    End Sub

    ''' <summary>
    ''' SHIFT+F6キー押下の場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB14x02_SF6KeyDown() Handles Me.SF6KeyDown
        ' Pages the sheet with PageScroll(True). There is no edit bracket and no date check, since
        ' no data changes.
        Try
            ' ファンクションキーで利用できない時
            If FunctionControler.SF6Enabled = False Then Exit Sub

            dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.PageScroll(True)
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SHIFT+F7キー押下の場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB14x02_SF7KeyDown() Handles Me.SF7KeyDown
        ' The reverse page scroll, using PageScroll(False).
        Try
            ' ファンクションキーで利用できない時
            If FunctionControler.SF7Enabled = False Then Exit Sub

            dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.PageScroll(False)
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SHIFT+F8キー押下の場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB14x02_SF8KeyDown() Handles Me.SF8KeyDown
        ' Copies a record. There is no confirmation and no date check, but it is still wrapped in
        ' SheetEditStrat and SheetEditEnd.
        Try
            ' ファンクションキーで利用できない時
            If FunctionControler.SF8Enabled = False Then Exit Sub
            SheetEditStrat()

            ' コピーする。
            Me.ClearCellError()
            ' CopyFlexibleMRow returns the index of the copied record, or -1. The total is then
            ' recalculated so the copied amount is counted.
            Dim rowIndex As Integer = HtsCommon.CopyFlexibleMRow(dgdKifukinKoekiShintakuShisyutsukinMeisai)
            If rowIndex > -1 Then
                '★挿入した先頭行にアクティブ移動
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = New MPosition(rowIndex, 0, 0)
            End If
            ' 行追加後の処理
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Select()
            Me.CalcBeppyoHtsB14x02()
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            SheetEditEnd()
        End Try
    End Sub

#End Region

#Region " テキストチェンジ "
    ''' <summary>
    ''' テキストチェンジイベント
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub txtOtherRenketsuHojinKifuGaku_Validated(sender As Object, e As EventArgs) Handles txtOtherRenketsuHojinKifuGaku.Validated
        ' Validated fires on every focus change that passes validation. Checking Modified limits
        ' recalculation to real edits, and clearing it afterwards makes the next Validated without
        ' an edit do nothing.
        Try
            If Me.txtOtherRenketsuHojinKifuGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtOtherRenketsuHojinKifuGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same Modified guard and reset as the handler above.
    ''' </summary>
    Private Sub txtOtherOtherKifuGaku_Validated(sender As Object, e As EventArgs) Handles txtOtherOtherKifuGaku.Validated
        Try
            If Me.txtOtherOtherKifuGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtOtherOtherKifuGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guard. A value typed into this box reaches the total only once the box passes
    ''' validation, not on each keystroke.
    ''' </summary>
    Private Sub txtOtherKokugaiKifuGaku_Validated(sender As Object, e As EventArgs) Handles txtOtherKokugaiKifuGaku.Validated
        Try
            If Me.txtOtherKokugaiKifuGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtOtherKokugaiKifuGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guard and reset for this amount box.
    ''' </summary>
    Private Sub txtKoekiRishiKuriireGaku_Validated(sender As Object, e As EventArgs) Handles txtKoekiRishiKuriireGaku.Validated
        Try
            If Me.txtKoekiRishiKuriireGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtKoekiRishiKuriireGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guard and reset for this amount box.
    ''' </summary>
    Private Sub txtKoekiMinashiKifuGaku_Validated(sender As Object, e As EventArgs) Handles txtKoekiMinashiKifuGaku.Validated
        Try
            If Me.txtKoekiMinashiKifuGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtKoekiMinashiKifuGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guard and reset for this amount box.
    ''' </summary>
    Private Sub txtKoekiOtherKifuGaku_Validated(sender As Object, e As EventArgs) Handles txtKoekiOtherKifuGaku.Validated
        Try
            If Me.txtKoekiOtherKifuGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtKoekiOtherKifuGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guard and reset for this amount box.
    ''' </summary>
    Private Sub txtKoekiSpecialGendoGaku_Validated(sender As Object, e As EventArgs) Handles txtKoekiSpecialGendoGaku.Validated
        Try
            If Me.txtKoekiSpecialGendoGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtKoekiSpecialGendoGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guard and reset for this amount box.
    ''' </summary>
    Private Sub txtKoekiYushiGaku_Validated(sender As Object, e As EventArgs) Handles txtKoekiYushiGaku.Validated
        Try
            If Me.txtKoekiYushiGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtKoekiYushiGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' This is the last of the nine amount boxes. All of them feed the same CalcBeppyoHtsB14x02,
    ''' which recomputes the whole total on each call.
    ''' </summary>
    Private Sub txtKoekiKokugaiKifuGaku_Validated(sender As Object, e As EventArgs) Handles txtKoekiKokugaiKifuGaku.Validated
        Try
            If Me.txtKoekiKokugaiKifuGaku.Modified Then   '変更されてる場合,無限ループ回避
                Me.CalcBeppyoHtsB14x02()
                Me.txtKoekiKokugaiKifuGaku.Modified = False
            End If
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " CellNotify(FlexibleMultiRow) "
    ''' <summary>
    ''' Dispatches on the column of the notified cell. The date parts sit in column 1 (era), 2
    ''' (year), 4 (month) and 6 (day). Column 0 and column 9 trigger recalculation.
    ''' </summary>
    Private Sub dgdKifukinKoekiShintakuShisyutsukinMeisai_CellNotify(sender As Object, e As MCellNotifyEventArgs) Handles dgdKifukinKoekiShintakuShisyutsukinMeisai.CellNotify
        Try
            Select Case e.Position.Column
                Case 0
                    ' With Redraw on, the active cell's value is written into the notified cell.
                    ' Then SetSohoGaitoEnable and the total run, and the cursor moves down one
                    ' row.
                    If e.Name = CellNotifyEvents.DataChanged Then
                        If Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Redraw = True Then
                            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai(e.Position).Value = Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActiveCell.Value

                            '総額計算項目の設定
                            SetSohoGaitoEnable()
                            Me.CalcBeppyoHtsB14x02()
                            ' データ入力後１行下に移動する(defaultを１行上と変更する)
                            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyAction(MKeyAction.NextRow)
                        End If
                    End If
                Case 1
                    If e.Name = CellNotifyEvents.DataChanged Then
                        ' Writes the active cell's text into the era cell at the notified MRow,
                        ' column and row.
                        With Me.dgdKifukinKoekiShintakuShisyutsukinMeisai
                            .Item(e.Position.MRow, e.Position.Column, e.Position.Row).Text = Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActiveCell.Text
                        End With
                    End If
                Case 2
                    If e.Name = CellNotifyEvents.TextChanged Then
                        ' The year handler gets the era column index, 1.
                        HtsCommon.SheetYearTextChanged(dgdKifukinKoekiShintakuShisyutsukinMeisai, 1)
                    End If
                Case 4
                    If e.Name = CellNotifyEvents.TextChanged Then
                        ' The month handler gets the era and year columns, 1 and 2.
                        HtsCommon.SheetMonthTextChanged(dgdKifukinKoekiShintakuShisyutsukinMeisai, 1, 2)
                    End If
                Case 6
                    If e.Name = CellNotifyEvents.TextChanged Then
                        ' The day handler gets the era, year and month columns, 1, 2 and 4.
                        HtsCommon.SheetDayTextChanged(dgdKifukinKoekiShintakuShisyutsukinMeisai, 1, 2, 4)
                    End If
                Case 9
                    ' On validation of column 9 with Redraw on, the cursor moves down one row
                    ' before the total is recalculated and once more after it.
                    If e.Name = CellNotifyEvents.CellValidated Then
                        If Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Redraw = True Then
                            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyAction(MKeyAction.NextRow)
                            Me.CalcBeppyoHtsB14x02()
                            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyAction(MKeyAction.NextRow)
                        End If
                    End If
            End Select
        Catch ex As System.Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " オプション項目のイベント "

#Region "チェンジイベント"

    ''' <summary>
    ''' Recalculates when the option's checked state changes, except while IsSettingData is True,
    ''' when the change is ignored.
    ''' </summary>
    Private Sub optGaito_CheckedChanged(sender As Object, e As EventArgs) Handles optGaito.CheckedChanged
        Try
            If Me.IsSettingData Then
                Exit Sub
            End If
            Me.CalcBeppyoHtsB14x02()
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles Option20Button with the same IsSettingData guard, then recalculates the total.
    ''' </summary>
    Private Sub opt20_CheckedChanged(sender As Object, e As EventArgs) Handles Option20Button.CheckedChanged
        Try
            If Me.IsSettingData Then
                Exit Sub
            End If
            Me.CalcBeppyoHtsB14x02()
        Catch ex As Exception
            Dim msgText As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgText, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#End Region

End Class
