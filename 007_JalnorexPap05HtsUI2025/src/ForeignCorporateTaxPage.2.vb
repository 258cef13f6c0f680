' Drives one tax-form page that has single numeric fields, three auto-calculated result fields,
' and the two detail sheets shtKasan and shtGensan. Committed edits in any of these run
' CalcBeppyo. The IsSettingData and m_isPageBeforeSelect flags stop that recalculation while
' ShowData fills controls or while the page check runs. On page entry, everything is calculated
' and then shown. On page exit, the page is checked, and saving clears the detail rows, stores the
' data and recalculates. Key handlers move focus between the text boxes and the sheets, and F5
' toggles overwrite on the focused result field.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Formatting
Imports GrapeCity.Win.ElTabelle.Designer

Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

#Region "プロパティ"
    ''' <summary>
    ''' Typed view of the base page's HtsData. The three table properties below all read through it,
    ''' so they reflect whatever HtsData holds at the time of the call.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return HtsData
        End Get
    End Property

    ''' <summary>
    ''' Header table for this form. ShowData reads only row 0, so the table must contain at least
    ''' one row when the page is shown.
    ''' </summary>
    Private ReadOnly Property MyShinkokushoData() As HtsB06x02Data.M_HtsB06x02DataTable
        Get
            Return ShinkokushoInputData.HtsB06x02Data.M_HtsB06x02
        End Get
    End Property

    Private ReadOnly Property MyGenzanMeisaiData() As HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisaiDataTable
        Get
            Return ShinkokushoInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai
        End Get
    End Property

    Private ReadOnly Property MyKasanMeisaiData() As HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisaiDataTable
        Get
            Return ShinkokushoInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai
        End Get
    End Property
#End Region

#Region "イベント"
    ''' <summary>
    ''' Sheet controllers are set so Enter does not leave the sheet, Tab moves between cells, and
    ''' Tab does not move out of the control. DefineForm runs last because it builds the editor
    ''' arrays that the other handlers and ShowData depend on.
    ''' </summary>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            shtKasan.Controller.IsFocusMoveOnEnter = False
            shtKasan.Controller.IsCellMoveOnTab = True
            shtKasan.Controller.IsMoveOnTab = False
            shtKasan.Controller.InitCell()
            shtGensan.Controller.IsFocusMoveOnEnter = False
            shtGensan.Controller.IsCellMoveOnTab = True
            shtGensan.Controller.IsMoveOnTab = False
            shtGensan.Controller.InitCell()
            btnAffirmation.MoveShiftEnter = False
            DefineForm()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(
                HtsCommon.GetErrorMessage(ex.Message, ex),
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Wired to each result editor in DefineForm. It labels and enables F5 only while a result
    ''' field has focus, which is the condition MyF5KeyDown checks.
    ''' </summary>
    Private Sub ResultNumericEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(
                HtsCommon.GetErrorMessage(ex.Message, ex),
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes ResultNumericEnter, so F5 is inert once focus leaves a result field.
    ''' </summary>
    Private Sub ResultNumericLeave(ByVal sender As Object, ByVal e As EventArgs)
        Try
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(
                HtsCommon.GetErrorMessage(ex.Message, ex),
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Reads ActiveControl instead of a sender, so it assumes the changed editor is the focused
    ''' one. Otherwise the cast fails and the error is shown.
    ''' </summary>
    Private Sub ResultNumericOverWriteCheckedChanged()
        Try
            If IsSettingData Then
                Return
            End If
            ' Recalculates only when overwrite has been switched off. Switching it on leaves the
            ' current value untouched until the user edits it.
            If Not CType(ActiveControl, JalnorexResultNumericEditor).IsOverWrite Then
                CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(
                HtsCommon.GetErrorMessage(ex.Message, ex),
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Both the F5Enabled check and the TryCast guard against toggling when focus is not on a
    ''' result editor.
    ''' </summary>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try
            If Not UclBaseFunction.F5Enabled Then
                Return
            End If
            Dim r As JalnorexResultNumericEditor = TryCast(ActiveControl, JalnorexResultNumericEditor)
            If r IsNot Nothing Then
                r.IsOverWrite = Not r.IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex),
                                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Validated handler for every editable single numeric field.
    ''' </summary>
    Private Sub NumericValidated(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Suppressed while ShowData loads values, so programmatic fills do not trigger
            ' recalculation.
            If IsSettingData Then
                Return
            End If
            ' Suppressed while PageBeforeSelect runs its check, so leaving the page does not
            ' recalculate on the way out.
            If m_isPageBeforeSelect Then
                Return
            End If
            Dim w As JalnorexNumericEditor
            w = CType(sender, JalnorexNumericEditor)
            ' Modified is reset after calculating so the next validation without a new edit does
            ' not recalculate again.
            If w.Modified Then
                CalcBeppyo()
                w.Modified = False ' 変更されていないことにする
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex),
                                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same commit-and-reset pattern for the result fields, but with no IsSettingData or
    ''' page-selection checks.
    ''' </summary>
    Private Sub ResultNumericValidated(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim w As JalnorexResultNumericEditor
            w = CType(sender, JalnorexResultNumericEditor)
            If w.Modified Then
                CalcBeppyo()
                w.Modified = False ' 変更されていないことにする
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex),
                                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' The sender picks which sheet to act on. Any other sender leaves aWorksheet as Nothing, and
    ''' the resulting exception is reported.
    ''' </summary>
    Private Sub KasanGensanSheetKeyDown(sender As Object, e As KeyEventArgs) _
        Handles shtKasan.KeyDown, shtGensan.KeyDown
        Try
            Dim aWorksheet As JalnorexSheetEx = Nothing
            If sender Is shtKasan Then
                aWorksheet = shtKasan
            ElseIf sender Is shtGensan Then
                aWorksheet = shtGensan
            End If
            Dim p As Position = aWorksheet.ActivePosition
            ' Example: on the last row (MaxRows - 1) in column 3, pressing Enter or Tab without
            ' Shift moves focus to the next control after the sheet instead of staying inside it.
            If p.Column = 3 AndAlso
               p.Row = aWorksheet.MaxRows - 1 AndAlso
               Not e.Shift Then
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    Me.SelectNextControl(aWorksheet, True, True, True, True)
                    Return
                End If
            End If
            ' All other keys go to the shared SheetKeyDown handling.
            SheetKeyDown(Me, aWorksheet, e)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex),
                                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates only if the active cell is in column 2 or 3 and the sheet was modified, and
    ''' then resets Modified. The check uses the cell active at the moment focus leaves.
    ''' </summary>
    Private Sub KasanGensanSheetLeave(sender As Object, e As EventArgs) _
        Handles shtKasan.Leave, shtGensan.Leave
        Try
            Dim aWorksheet As JalnorexSheetEx = Nothing
            If sender Is shtKasan Then
                aWorksheet = shtKasan
            ElseIf sender Is shtGensan Then
                aWorksheet = shtGensan
            End If
            Dim p As Position = aWorksheet.ActivePosition
            If p.Column = 2 OrElse p.Column = 3 Then
                If aWorksheet.Modified Then
                    CalcBeppyo()
                    aWorksheet.Modified = False ' 変更されていないことにする
                End If
            End If
            ' Runs the EnterCell key action whenever the sheet loses focus, whether or not a
            ' recalculation happened.
            aWorksheet.KeyAction(KeyAction.EnterCell)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex),
                                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same column-2/3 recalculation as KasanGensanSheetLeave, run on every cell change inside the
    ''' sheet, so edits are calculated without leaving the control.
    ''' </summary>
    Private Sub KasanGensanSheetLeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs) _
        Handles shtKasan.LeaveCell, shtGensan.LeaveCell
        Try
            Dim aWorksheet As JalnorexSheetEx = Nothing
            If sender Is shtKasan Then
                aWorksheet = shtKasan
            ElseIf sender Is shtGensan Then
                aWorksheet = shtGensan
            End If
            Dim p As Position = aWorksheet.ActivePosition
            If p.Column = 2 OrElse p.Column = 3 Then
                If aWorksheet.Modified Then
                    CalcBeppyo()
                    aWorksheet.Modified = False ' 変更されていないことにする
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex),
                                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the two text boxes is paired with one sheet: txtKashidaoreKuriireForeign with
    ''' shtKasan and txtChihoChihoHojinZei with shtGensan.
    ''' </summary>
    Private Sub SheetNextTexBoxKeyExit(ByVal sender As Object,
                                           ByVal e As KeyExitEventArgs) _
                Handles txtKashidaoreKuriireForeign.KeyExit,
                        txtChihoChihoHojinZei.KeyExit
        Try
            ' Only forward exits, Down or Tab, reposition the sheet. Other exit keys leave its
            ' active cell unchanged.
            If e.Key = ExitKeys.Down OrElse
                e.Key = ExitKeys.Tab Then
                Dim aWorksheet As JalnorexSheetEx = Nothing
                If sender Is txtKashidaoreKuriireForeign Then
                    aWorksheet = shtKasan
                ElseIf sender Is txtChihoChihoHojinZei Then
                    aWorksheet = shtGensan
                End If
                ' Places the active cell at the bottom-right cell, MaxColumns - 1 and MaxRows - 1.
                aWorksheet.ActivePosition =
                    New Position(aWorksheet.MaxColumns - 1, aWorksheet.MaxRows - 1)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex),
                                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Backward counterpart of SheetNextTexBoxKeyExit. Up or Shift+Tab from
    ''' txtKashidaoreModoshiireHikazei resets shtKasan, and from txtKashidaoreKuriireHikazei resets
    ''' shtGensan.
    ''' </summary>
    Private Sub SheetPreviousTexBoxKeyExit(ByVal sender As Object,
                                           ByVal e As KeyExitEventArgs) _
            Handles txtKashidaoreModoshiireHikazei.KeyExit,
                    txtKashidaoreKuriireHikazei.KeyExit
        Try
            If e.Key = ExitKeys.Up OrElse
               e.Key = ExitKeys.ShiftTab Then
                Dim aWorksheet As JalnorexSheetEx = Nothing
                If sender Is txtKashidaoreModoshiireHikazei Then
                    aWorksheet = shtKasan
                ElseIf sender Is txtKashidaoreKuriireHikazei Then
                    aWorksheet = shtGensan
                End If
                ' Resets the active cell to the top-left cell.
                aWorksheet.ActivePosition =
                    New Position(0, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex),
                                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Drops the editor arrays that DefineForm built when the form is disposed.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        Try
            'コントロール配列の破棄
            m_numericEditors = Nothing
            m_resultNumericEditors = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage(
                HtsCommon.GetErrorMessage(ex.Message, ex),
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Calculation runs before ShowData so the controls show current totals. SetEnabled and
    ''' SetF9KeyEnable run after the data is in place.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            '計算処理
            CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            'データセット
            ShowData()
            ' Initial focus goes to the first auto-calculated field, which also fires
            ' ResultNumericEnter and enables F5.
            txtTokiHojinzeigaku.Select()

            SetEnabled()
            SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(
                HtsCommon.GetErrorMessage(ex.Message, ex),
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Sets m_isPageBeforeSelect before the check, so any Validated events fired during it skip
    ''' CalcBeppyo. The Finally block always clears the flag.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            m_isPageBeforeSelect = True
            Dim isChecked As Boolean = MyBase.PageCheck()
            ' When the check fails, the data is still saved and F9 is disabled before returning
            ' False.
            If Not isChecked Then
                'エラーがあり、警告が発生した場合
                PageSave()
                SetF9KeyDisable()
            End If
            ' An exception skips this return, so the function yields False after the message is
            ' shown.
            Return isChecked
        Catch ex As Exception
            UIUtil.ShowErrorMessage(
                HtsCommon.GetErrorMessage(ex.Message, ex),
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            m_isPageBeforeSelect = False
        End Try
    End Function

    ''' <summary>
    ''' Detail rows of both tables are cleared before SaveData writes the page, and CalcControl runs
    ''' last on the saved data.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        '加算行データ分析
        ClearMeisaiRows(MyKasanMeisaiData)
        '減算行データ分析
        ClearMeisaiRows(MyGenzanMeisaiData)
        'データ登録使用
        SaveData()
        'その他の計算処理
        CalcControl()
    End Function
#End Region

#Region "メソッド"
    ''' <summary>
    ''' m_numericEditors holds the directly entered fields and m_resultNumericEditors holds the
    ''' three fields that support overwrite. ShowData and the handlers below rely on these arrays.
    ''' </summary>
    Private Sub DefineForm()
        '単項目
        m_numericEditors = New JalnorexNumericEditor() {
            txtTokiKojoForeignHojinZei,
            txtShotokuKingaku,
            txtKessonKinTokiKojogaku,
            txtSenpakuSonkinSannyugaku,
            txtSenpakuEkikinSannyugaku,
            txtUnionLossSonkinFusannyugaku,
            txtUnionLossExcessSonkinSannyugaku,
            txtTokiShotoku,
            txtKojoGendoCalcChoseiForeignJigyoshoShotoku,
            txtKojoGendoCalcChoseiForeignGensenShotoku,
            txtKojoGendoCalcChoseiForeignShotokuTotal,
            txtKojoGendoCalcChoseiForeignSashihikiShotoku,
            txtKojoGendoCalcShotokuGendogaku,
            txtKojoGendoCalcHikakuForeignShotoku,
            txtHojinzeiKojoGendogaku,
            txtHo69jyo1KoKojoKingaku,
            txtHo69jyo2KoKojoKingaku,
            txtHo69jyo3KoKojoKingaku,
            txtHojinToshoShinkokuKojoGaku,
            txtTokiKojoKingaku,
            txtForeignTokiRiekiForeign,
            txtForeignTokiRiekiHikazei,
            txtKojoForeignHojinZeiForeign,
            txtKousaihiSonkinFusannyuForeign,
            txtKousaihiSonkinFusannyuHikazei,
            txtKashidaoreModoshiireForeign,
            txtKashidaoreModoshiireHikazei,
            txtKasanSubForeignShotoku,
            txtKasanSubHikazeiShotoku,
            txtKashidaoreKuriireForeign,
            txtKashidaoreKuriireHikazei,
            txtGenzanSubForeignShotoku,
            txtGenzanSubHikazeiShotoku,
            txtForeignShotoku,
            txtHikazeiShotoku,
            txtChihoTokiKojoForeignHojinZei,
            txtChihoHojinzeiKojoGendogaku,
            txtChihoSashihikiKojoForeignHojinZei,
            LocalTaxableCorpTaxEditor,
            txtChihoChihoHojinzeiKojoGendogaku,
            txtChihoKojoGaku,
            txtChihoToshoShinkokuKojoGaku,
            txtChihoForeignZeiKojogaku
        }
        '単項目（自動計算）
        m_resultNumericEditors = New JalnorexResultNumericEditor() {
            txtTokiHojinzeigaku,
            txtKojoGendoCalcChoseiForeignHiKazeiShotoku,
            txtChihoChihoHojinZei
        }
        ' Only editors that pass IsEditable get a Validated handler. The others are still filled
        ' by ShowData but never trigger recalculation.
        For Each n As JalnorexNumericEditor In
            m_numericEditors.Where(AddressOf IsEditable)
            AddHandler n.Validated, AddressOf NumericValidated
        Next
        ' Each result editor gets all four handlers, tying it to the F5 label, the overwrite
        ' toggle and recalculation.
        For Each rn As JalnorexResultNumericEditor In m_resultNumericEditors
            AddHandler rn.Enter, AddressOf ResultNumericEnter
            AddHandler rn.Leave, AddressOf ResultNumericLeave
            AddHandler rn.OverWriteCheckedChanged, AddressOf ResultNumericOverWriteCheckedChanged
            AddHandler rn.Validated, AddressOf ResultNumericValidated
        Next
    End Sub

    ''' <summary>
    ''' Fills all single fields from row 0 of the header table, then fills both sheets from their
    ''' detail tables.
    ''' </summary>
    Private Sub ShowData()
        Try
            ' Raised for the whole fill so validation and overwrite handlers do not recalculate on
            ' loaded values.
            IsSettingData = True


            '単項目
            ShowDataToJalnorexNumericEditor(m_numericEditors, MyShinkokushoData(0))
            '単項目（自動計算）
            ShowDataToJalnorexResultNumericEditor(m_resultNumericEditors, MyShinkokushoData(0))
            '集計項目
            ShowMeisaiData(shtKasan, MyKasanMeisaiData)
            ShowMeisaiData(shtGensan, MyGenzanMeisaiData)
        Finally
            ' Cleared in Finally so a failed fill cannot leave recalculation permanently
            ' suppressed.
            IsSettingData = False
        End Try
    End Sub

#End Region


End Class
