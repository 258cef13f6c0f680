' Drives one page of a tax-form tree editor, with a detail grid (shtMeisai) and date boxes for the
' two following fiscal years, all working on the shared HtsData. PageBeforeSelect runs PageCheck,
' saves through PageSave (GetData then CalcControl), clears grid errors and calls CalcBeppyo when
' the parent form's CheckKonzaiKbn returns True. PageAfterSelect runs the full calculation before
' SetData redraws the screen. The grid's focus handlers switch the function-key buttons by active
' cell, check dates on leaving, and recalculate when an input row changed.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x23
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '================================================================================
    '   インスタンス変数定義
    '================================================================================


    '================================================================================
    '   プロパティ定義
    '================================================================================
    Private ReadOnly Property ShinkokushoInputData() As Data2025.HtsShinkokushoInputData
        Get
            ' CType throws if HtsData is not an HtsShinkokushoInputData; callers rely on their own
            ' Try blocks to report that.
            Return CType(HtsData, Data2025.HtsShinkokushoInputData)
        End Get
    End Property


    '申告書に戻る前処理
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' False is the result when the save path runs without recalculation, or when an exception
        ' is caught and shown.
        PageBeforeSelect = False

        Try
            'ページチェック
            If PageCheck() Then

                ' PageCheck returns True on failure, so an invalid page returns True at once
                ' without saving or clearing errors.
                PageBeforeSelect = True
                Exit Function
            Else

                '保存処理
                PageSave()

                'シート上のエラー削除
                DateClearErrorBySheet(True, shtMeisai.ActivePosition)

                'コンボデータ再設定のための再計算
                Dim isReCalc As Boolean = False
                ' Casting ParentForm throws if the page is hosted by another form type; the Catch
                ' below shows it.
                If CType(Me.ParentForm, frmHtsShinkokushoInput).CheckKonzaiKbn() = True Then
                    isReCalc = True
                End If

                If isReCalc = True Then
                    ' Only this branch returns True after saving, so callers can tell that the
                    ' data was recalculated.
                    CalcBeppyo()

                    PageBeforeSelect = isReCalc
                Else
                    ' F9 stays disabled only on the path without recalculation; PageAfterSelect
                    ' enables it again.
                    SetF9KeyDisable()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    '別表読込後の処理
    '←別表を読み込んで呼ばれる
    '　必要な処理を行う(デフォルトでは何もしない)
    '※デフォルト値を表示するための処理を記述する
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The full calculation must run before SetData(True) so the screen shows freshly
            ' computed values.
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            SetData(True)

            '表示上の注意ポイントに移動
            shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(9, 2)
            ' Resetting TopLeft scrolls the grid to its origin while the cursor stays on the cell
            ' set above.
            shtMeisai.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, 0)

            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    'ページの入力チェック処理
    '  各事業年度の日付範囲チェックを行う
    Protected Overrides Function PageCheck() As Boolean
        '基底クラスチェック
        If MyBase.PageCheck() Then
            ' True means failure throughout this method, so a base-class error wins and the date
            ' checks are skipped.
            Return True
        Else
            ' Earlier error marks are cleared first so that only the current failure stays
            ' highlighted.
            txtYokuki1JigyoNendoFrom.ClearError()
            txtYokuki1JigyoNendoTo.ClearError()
            txtYokuki2JigyoNendoFrom.ClearError()
            txtYokuki2JigyoNendoTo.ClearError()

            '翌１期事業年度(自)、(至)
            If txtYokuki1JigyoNendoFrom.DBValue Is DBNull.Value OrElse txtYokuki1JigyoNendoTo.DBValue Is DBNull.Value Then
                ' Both dates blank passes, but exactly one blank fails: with From entered and To
                ' empty, both boxes are marked, the date message shows, From gets focus and True
                ' is returned.
                If txtYokuki1JigyoNendoFrom.DBValue Is DBNull.Value AndAlso txtYokuki1JigyoNendoTo.DBValue Is DBNull.Value Then
                    'すべて未入力の場合は、チェック対象外（何もしない）
                Else
                    txtYokuki1JigyoNendoFrom.SetError()
                    txtYokuki1JigyoNendoTo.SetError()
                    UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                    txtYokuki1JigyoNendoFrom.Focus()
                    Return True
                End If

            ElseIf txtYokuki1JigyoNendoTo.Value < txtYokuki1JigyoNendoFrom.Value Then
                txtYokuki1JigyoNendoFrom.SetError()
                txtYokuki1JigyoNendoTo.SetError()
                UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                txtYokuki1JigyoNendoFrom.Focus()
                Return True
            End If

            '翌２期事業年度(自)、(至)
            If txtYokuki2JigyoNendoFrom.DBValue Is DBNull.Value OrElse txtYokuki2JigyoNendoTo.DBValue Is DBNull.Value Then
                ' The second year gets the same rules and is checked only after the first year
                ' passes.
                If txtYokuki2JigyoNendoFrom.DBValue Is DBNull.Value AndAlso txtYokuki2JigyoNendoTo.DBValue Is DBNull.Value Then
                    'すべて未入力の場合は、チェック対象外（何もしない）
                Else
                    txtYokuki2JigyoNendoFrom.SetError()
                    txtYokuki2JigyoNendoTo.SetError()
                    UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                    txtYokuki2JigyoNendoFrom.Focus()
                    Return True
                End If

            ElseIf txtYokuki2JigyoNendoTo.Value < txtYokuki2JigyoNendoFrom.Value Then
                txtYokuki2JigyoNendoFrom.SetError()
                txtYokuki2JigyoNendoTo.SetError()
                UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                txtYokuki2JigyoNendoFrom.Focus()
                Return True
            End If
        End If

        Return False
    End Function


    '画面クリア時、データ保存処理(PageCopy時など)
    '印刷前、別表表示前チェックなど
    Protected Overrides Function PageSave() As Boolean
        ' Screen values are read into the data before CalcControl, so the calculation sees the
        ' latest input.
        GetData(True)
        CalcControl()
    End Function

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Tab from the affirmation button jumps into the grid at position (8, 1) instead of the
        ' normal tab order; returning True marks the key as handled.
        If Me.ActiveControl.Name = Me.btnAffirmation.Name AndAlso keyData = Keys.Tab Then
            shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(8, 1)
            shtMeisai.Focus()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Enter does not move focus out of the grid, and Tab moves between cells instead of
            ' leaving the control.
            shtMeisai.Controller.IsFocusMoveOnEnter = False
            shtMeisai.Controller.IsCellMoveOnTab = True
            shtMeisai.Controller.IsMoveOnTab = False
            shtMeisai.Controller.InitCell()

            ' The guide title comes from the comment-guide data for kind ShuruiB16 before the
            ' observer is attached to the guide control.
            guiShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
            guiShuruiObserver = New HtsGuideObserver(Me, guiShurui)

            ' Redraw stays off during the bulk layout; shtMeisai_Leave also skips recalculation
            ' while it is off.
            shtMeisai.Redraw = False
            Dim combo1gis As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
            ' One editor instance, as wide as columns 0 and 1 together, is shared by every era
            ' cell.
            combo1gis = HtsCommon.SheetEraComboBoxEditor(shtMeisai.Columns(0).Width + shtMeisai.Columns(1).Width)

            Dim ic As Integer
            ' Each pass copies the widths of the first eight columns into one block; with
            ' ColumnCount 8 and MaxColumns 24, ic takes 0, 8 and 16.
            For ic = 0 To shtMeisai.MaxColumns - 1 Step ColumnCount
                Dim co As Integer
                For co = 0 To 7
                    shtMeisai.Columns(ic + co).Width = shtMeisai.Columns(co).Width
                Next co
                shtMeisai(ic, 7).Editor = combo1gis
                shtMeisai(ic, 8).Editor = combo1gis
            Next ic
            shtMeisai.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtMeisai_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtMeisai.EnteredCell
        Try
            ' Row 4 gets guide buttons only in the first column of a block; row 11 gets the F5
            ' button.
            If shtMeisai.ActivePosition.Row = 4 AndAlso shtMeisai.ActivePosition.Column Mod ColumnCount = 0 Then
                EstablishFunctionButtonGuide()
            ElseIf shtMeisai.ActivePosition.Row = 11 Then
                EstablishFunctionF5Button()
            End If
            EstablishFunctionButton()

            ' Scrolls the panel so the grid stays visible whenever a new cell is entered.
            pnlMain.ScrollControlIntoView(shtMeisai)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtMeisai_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtMeisai.Enter
        Try
            ' Sets the same buttons as EnteredCell when focus first reaches the grid, without
            ' scrolling.
            If shtMeisai.ActivePosition.Row = 4 AndAlso 0 = shtMeisai.ActivePosition.Column Mod ColumnCount Then
                EstablishFunctionButtonGuide()
            ElseIf shtMeisai.ActivePosition.Row = 11 Then
                EstablishFunctionF5Button()
            End If
            EstablishFunctionButton()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtMeisai_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtMeisai.Leave
        Try
            ' Undoes the button setup that shtMeisai_Enter made for the same cell.
            If shtMeisai.ActivePosition.Row = 4 AndAlso 0 = shtMeisai.ActivePosition.Column Mod ColumnCount Then
                CancellationFunctionButtonGuide()
            ElseIf shtMeisai.ActivePosition.Row = 11 Then
                CancellationFunctionF5Button()
            End If

            '「日付範囲チェック」
            Dim pos As GrapeCity.Win.ElTabelle.Position = shtMeisai.ActivePosition
            ' A non-negative result means the date check failed, so focus returns to the grid and
            ' the button cancellation and recalculation are skipped.
            Dim ret As Integer = ValidDateBySheet(False, pos)
            If 0 <= ret Then
                shtMeisai.Focus()
                Return
            End If

            CancellationFunctionButton()

            '入力された場合
            If pos.Row = 2 OrElse pos.Row = 9 OrElse pos.Row = 10 OrElse _
               (pos.Row = 11 AndAlso shtMeisai.Controller.IsCellWriteOnly(pos)) Then

                '別表の再計算
                If shtMeisai.Modified AndAlso shtMeisai.Redraw = True Then
                    ' Recalculation runs only for input rows 2, 9 and 10, or row 11 when the cell
                    ' is writable, and only if the grid was modified and Redraw is on.
                    CalcBeppyo()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


End Class
