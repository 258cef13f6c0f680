' Runs one tax-return input page built on three spreadsheet-style sheets (shtKobetsuHo1,
' shtKanbenHo1, shtSonota1) and a set of numeric editors. Load initialises the sheets, the era
' combo and the default era, then wires the event handlers. Selecting the page recalculates the
' whole return before SetData and SetMeisaiData fill the controls. Leaving the page runs
' PageCheck, then PageSave (GetData, GetMeisaiData, CalcControl), and stops at the first step that
' returns True. Edits and overwrite toggles call CalcBeppyo, and most of those handlers do nothing
' while IsSettingData is set so that filling the controls does not trigger a recalculation.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Returns the base HtsData typed as HtsShinkokushoInputData so it can be handed to
    ''' HtsCommon.CalcHtsAllNoLimitCheck.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return HtsData
        End Get
    End Property

    '----------------------------------------------
    ' フォームロード
    '----------------------------------------------
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            '初期設定
            InitializeSheet(shtKobetsuHo1)
            ' Each sheet is initialised before the era combo is placed in column 2 of shtSonota1.
            InitializeSheet(shtKanbenHo1)
            InitializeSheet(shtSonota1)

            '和暦コンボの設定
            SetEraComboEditor(shtSonota1, 2)

            Dim dtUtil As New DateUtil
            ' Takes the last entry of the era collection (index Count - 1). Its abbreviation
            ' becomes m_DefaultEra.
            Dim ei = dtUtil.JapaneseEraInfoCollectionInfo(dtUtil.JapaneseEraInfoCollectionCount - 1)
            m_DefaultEra = ei.Abbreviation

            ' With this off on the button, the Shift+Tab and Shift+Enter handling in
            ' ProcessDialogKey below decides where focus goes.
            btnAffirmation.MoveShiftEnter = False

            'イベントハンドラの設定
            SetEventHandler()

        Catch ex As Exception
            ' Errors during load are only shown in a message box, so the form still opens.
            Call UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '----------------------------------------------
    ' ページ前処理
    '----------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' The function's default False is returned when every step passes or when an exception is
        ' caught and shown.
        Try

            'ページチェック
            If PageCheck() Then Return True

            'ページ保存
            If PageSave() Then Return True

            ' Clears date errors on shtSonota1 for its current cell after the save succeeds.
            DateClearErrorBySheet(shtSonota1, True, shtSonota1.ActivePosition)

            '共通ファンクション
            SetF9KeyDisable()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    '----------------------------------------------
    ' ページ後処理
    '----------------------------------------------
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The full recalculation runs before SetData so the controls show computed values that
            ' are current.
            HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

            'データ設定
            Call SetData()

            ' Called with True, matching the GetMeisaiData(True) call made when saving.
            SetMeisaiData(True)

            '共通ファンクション
            SetF9KeyEnable()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '----------------------------------------------
    ' ページ保存
    '----------------------------------------------
    Protected Overrides Function PageSave() As Boolean
        ' Returns True after an exception; otherwise False.
        Try

            'データ取得
            Call GetData()

            ' Detail rows are read after the main fields so that CalcControl works on all of the
            ' latest input.
            GetMeisaiData(True)

            CalcControl()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End Try
    End Function

    '----------------------------------------------
    ' ダイアログキー処理
    '----------------------------------------------
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            If Me.ActiveControl Is btnAffirmation Then
                ' Keys.Tab Or Keys.Shift is the combined value Windows Forms passes for Shift+Tab.
                ' Shift+Enter is matched the same way.
                If keyData = (Keys.Tab Or Keys.Shift) OrElse keyData = (Keys.Enter Or Keys.Shift) Then
                    ' Position takes the column first, then the row. With 5 columns and 10 rows
                    ' this targets column 4, row 8: the last column, second-to-last row.
                    shtSonota1.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSonota1.MaxColumns - 1, shtSonota1.MaxRows - 2)
                    shtSonota1.Focus()
                    Return True
                End If
                ' Other keys on the button, and every key on other controls, go to the default
                ' handling.
                Return MyBase.ProcessDialogKey(keyData)
            End If
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            ' After an error the function returns its default False, meaning the key was not
            ' handled.
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#Region "シート"

#Region "コントロールイベント"

    Private Sub ShotokuZeigaku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles _
          txtKojoShotokuTotal1Uchi.Validated _
        , txtKoshasaiYochokinKazeiShotokuZei1.Validated _
        , txtKoshasaiYochokinShunyuKin1.Validated _
        , txtShintakuShuekiShunyuUchi1.Validated _
        , txtShintakuShuekiKazeiShotokuUchi1.Validated _
        , txtShintakuShuekiKojoShotokuUchi1.Validated

        ' Recalculates only when the value actually changed. Clearing Modified stops a later
        ' validation with no new edit from recalculating again. This handler does not check
        ' IsSettingData.
        Dim nue As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
        If nue.Modified Then
            CalcBeppyo()
            nue.Modified = False
        End If
    End Sub

    Private Sub ResultNumericEditor_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The overwrite-linkage function is enabled while a result editor has focus and
            ' disabled again in ResultNumericEditor_Leave.
            SetUwagakiRendoFunctionEnabled(True)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub ResultNumericEditor_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            SetUwagakiRendoFunctionEnabled(False)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub ResultNumericEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            ' Skipped while data is being loaded into the controls, so programmatic values do not
            ' start a recalculation.
            If IsSettingData Then Exit Sub

            Dim enb As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)
            If enb.Modified Then
                Call CalcBeppyo()
                enb.Modified = False
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub ResultNumericEditor_OverWriteCheckedChanged()
        Try

            If IsSettingData Then Exit Sub

            ' Uses ActiveControl as the editor whose overwrite check changed. CalcBeppyo runs only
            ' when overwrite is now off, so an editor switched into overwrite keeps its typed
            ' value.
            Dim ntb As JalnorexResultNumericEditor = DirectCast(ActiveControl, JalnorexResultNumericEditor)
            If Not ntb.IsOverWrite Then Call CalcBeppyo()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub SheetPreviousInputControl_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
        Try
            ' A left or right exit key from the previous input control moves shtKobetsuHo1 to its
            ' first cell (0, 0).
            If e.Key = GrapeCity.Win.Input.ExitKeys.Left OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                shtKobetsuHo1.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "シート固有イベント"

    Private Sub shtKobetsuHo1_OverWriteCheckedChanged(ByVal cellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtKobetsuHo1.OverWriteCheckedChanged
        If IsSettingData Then Exit Sub

        Try
            ' Tests column 7 of the active row, not the cell that was passed in. CalcBeppyo is
            ' skipped when that cell is write-only.
            If Not shtKobetsuHo1.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(7, shtKobetsuHo1.ActivePosition.Row)) Then
                Call CalcBeppyo()
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKanbenHo1_OverWriteCheckedChanged(ByVal cellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtKanbenHo1.OverWriteCheckedChanged
        If IsSettingData Then Exit Sub

        Try
            ' Unlike shtKobetsuHo1, this tests the active cell itself.
            If Not shtKanbenHo1.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(shtKanbenHo1.ActivePosition.Column, shtKanbenHo1.ActivePosition.Row)) Then
                Call CalcBeppyo()
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKanbenHo1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKanbenHo1.Enter
        Try
            SetSheetFunctionEnabled(True)

            ' Columns 7 and 9 are the shtKanbenHo1 columns where the overwrite-linkage function is
            ' turned on. For shtKobetsuHo1 it is column 7 only.
            If shtKanbenHo1.ActivePosition.Column = 9 OrElse shtKanbenHo1.ActivePosition.Column = 7 Then
                SetUwagakiRendoFunctionEnabled(True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKobetsuHo1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKobetsuHo1.Enter
        Try
            SetSheetFunctionEnabled(True)

            If shtKobetsuHo1.ActivePosition.Column = 7 Then
                SetUwagakiRendoFunctionEnabled(True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtSonota1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtSonota1.Enter
        Try
            ' shtSonota1 enables only the sheet functions and has no overwrite column.
            SetSheetFunctionEnabled(True)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKanbenHo1_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKanbenHo1.EnteredCell
        Try
            ' Repeats the Enter logic each time the active cell changes inside the sheet, so
            ' moving into column 7 or 9 turns the overwrite-linkage function on.
            SetSheetFunctionEnabled(True)

            If shtKanbenHo1.ActivePosition.Column = 9 OrElse shtKanbenHo1.ActivePosition.Column = 7 Then
                SetUwagakiRendoFunctionEnabled(True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

End Class
