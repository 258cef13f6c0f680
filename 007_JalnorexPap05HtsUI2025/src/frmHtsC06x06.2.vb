' Form page that shows one summary row and two two-column detail sheets (shtShunyuMeisai,
' shtKojoMeisai) from the shared input dataset, copies edits back, and sends the data to a
' calculation gateway. When the page is entered, PageAfterSelect runs a no-limit calculation,
' fills the controls with SetData, and then sets enablement and labels. When the page is left,
' PageBeforeSelect saves through GetData followed by CalcControl. An edit in a numeric box, or in
' the last column of either sheet, calls CalcBeppyo, which reads the screen, recalculates and
' writes the results back. IsSettingData stops GetData from reading controls while SetData is
' filling them.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x06
    Inherits frmHtsTreePageBase

#Region " プロパティ "
    ''' <summary>
    ''' Every data method on this page goes through this property, so HtsData must hold an
    ''' HtsShinkokushoInputData; for any other type CType throws InvalidCastException.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property
#End Region

#Region " オーバーライド "
    ''' <summary>
    ''' When PageCheck returns True the function returns True at once, skipping the save and leaving
    ''' F9 unchanged. Otherwise it saves, disables F9 and ends without a Return, so it yields
    ''' Boolean's default, False.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            If PageCheck() Then Return True

            '現在のデータを保存
            PageSave()

            ''Ｆ９キーは使用不可にする
            SetF9KeyDisable()
        Catch ex As Exception
            ' The exception is shown and swallowed, so the function then also returns False.
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Function

    ''' <summary>
    ''' Order matters here. The calculation runs before SetData so the controls show fresh results,
    ''' and the sheet position is reset only after the fill. F9 is enabled last, undoing the disable
    ''' done in PageBeforeSelect.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            '計算処理をもう一度行う為に上限なしチェックを行う
            CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            'データをセット
            SetData()

            'シートの初期値を設定
            shtShunyuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)

            'コントロールの使用可否を設定
            SetEnabled()

            ''ラベルテキストの設定
            SetLabelText()


            ''Ｆ９キーは使用可にする
            SetF9KeyEnable()
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' GetData returns early while IsSettingData is True, and CalcControl then works on whatever
    ''' the dataset already holds. This function also has no Return, so it yields False.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        'データを取得
        GetData()

        'コントロール計算を行う
        CalcControl()
    End Function

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' With btnAffirmation focused, Tab wraps back to the first cell of shtShunyuMeisai instead
        ' of following the tab order, and returning True marks the key as handled. Every other
        ' key, and every other focused control, goes to the base handler.
        If Me.ActiveControl Is btnAffirmation Then
            If keyData = Keys.Tab Then
                shtShunyuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                shtShunyuMeisai.Focus()
                Return True
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

#Region " イベント "
    Private Sub frmHtsC06x06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'シートの初期設定
            InitializeSheet(shtKojoMeisai)
            ' Both sheets get the same controller flags before InitCell. Moving between cells and
            ' leaving a sheet are then driven by shtMeisai_KeyDown.
            InitializeSheet(shtShunyuMeisai)
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both sheets. Position takes (column, row), as in SetData, where Position(0, r) is
    ''' column 0 of row r.
    ''' </summary>
    Private Sub shtMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtShunyuMeisai.KeyDown, shtKojoMeisai.KeyDown
        Try
            Dim sht As Framework.UI.JalnorexSheetEx = DirectCast(sender, Framework.UI.JalnorexSheetEx)
            '現在位置
            Dim col As Integer = sht.ActivePosition.Column
            Dim row As Integer = sht.ActivePosition.Row

            ' Ctrl+Enter or Ctrl+Tab returns without any move, so the sheet's own handling of that
            ' key is left as it is.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

                'Ctrlキーを押した状態でのEnter, Tabキーは無効（Ctrl+Enter時、シートに改行が入るのを抑止）
                If e.Control Then Exit Sub

                ' Example: on a sheet of 2 columns by 10 rows, an unshifted Enter or Tab at (1, 9)
                ' leaves the sheet for the next control in tab order. If that control is also a
                ' sheet, its active cell is put at the top-left corner.
                If col = sht.MaxColumns - 1 AndAlso row = sht.MaxRows - 1 AndAlso e.Shift = False Then
                    'Shiftキーを押していない状態でシートの右下にいる場合、EnterかTabで次のコントロールにフォーカス移動
                    SelectNextControl(sht, True, True, True, True)
                    If TypeOf Me.ActiveControl Is Framework.UI.JalnorexSheetEx Then
                        Dim sht_ As Framework.UI.JalnorexSheetEx = DirectCast(Me.ActiveControl, Framework.UI.JalnorexSheetEx)
                        sht_.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                    End If
                ElseIf col = 0 AndAlso row = 0 AndAlso e.Shift Then
                    '左上にいる場合、戻る方向にTabキーでフォーカス移動
                    SelectNextControl(sht, False, True, True, True)
                    If TypeOf Me.ActiveControl Is Framework.UI.JalnorexSheetEx Then
                        Dim sht_ As Framework.UI.JalnorexSheetEx = DirectCast(Me.ActiveControl, Framework.UI.JalnorexSheetEx)
                        ' Moving backward into another sheet always selects column 1, row 6, a
                        ' fixed cell that does not depend on that sheet's size.
                        sht_.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 6)
                    End If
                Else
                    ' Both Enter and Tab become the sheet's Tab or ShiftTab action, so Enter steps
                    ' through cells exactly as Tab does.
                    If e.Shift Then
                        sht.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ShiftTab)
                    Else
                        sht.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Tab)
                    End If
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub shtMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtShunyuMeisai.Leave, shtKojoMeisai.Leave
        Try
            Dim sht As Framework.UI.JalnorexSheetEx = DirectCast(sender, Framework.UI.JalnorexSheetEx)
            ' Recalculation runs only when the active cell is in the last column and the sheet was
            ' edited. Redraw is False while SetData is filling the sheet, so no calculation fires
            ' during a fill. Modified is cleared either way, so the same edit does not trigger a
            ' second recalculation.
            If sht.ActivePosition.Column = sht.MaxColumns - 1 AndAlso sht.Modified Then
                If sht.Redraw Then
                    CalcBeppyo()
                End If
                sht.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub shtMeisai_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtShunyuMeisai.LeaveCell, shtKojoMeisai.LeaveCell
        Try
            Dim sht As Framework.UI.JalnorexSheetEx = DirectCast(sender, Framework.UI.JalnorexSheetEx)
            ' Same rule as the Leave handler, applied on every cell exit. CalcBeppyo ends with
            ' SetData, which rewrites both sheets under Redraw = False.
            If sht.ActivePosition.Column = sht.MaxColumns - 1 AndAlso sht.Modified Then
                If sht.Redraw Then
                    CalcBeppyo()
                End If
                sht.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtFusoku9Jo8KoKojogaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFusoku9Jo8KoKojogaku.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse _
               e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter Then
                ' Enter or Shift+Enter out of this box puts shtKojoMeisai's active cell at its
                ' bottom-right corner. If focus then lands in that sheet, one more unshifted Enter
                ' or Tab leaves it, as handled in shtMeisai_KeyDown.
                shtKojoMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtKojoMeisai.MaxColumns - 1, shtKojoMeisai.MaxRows - 1)
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFusoku9Jo8KoKojogaku.Validated, txtFusoku9Jo22KoKojogaku.Validated, txtFusoku9Jo21KoKojogaku.Validated, txtFusoku9Jo20KoKojogaku.Validated, txtFusoku9Jo19KoKojogaku.Validated, txtFusoku9Jo10KoKojogaku.Validated, txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Validated, txtFusoku9Jo24KoKojogaku.Validated
        Try
            Dim ctl As GrapeCity.Win.Input.EditBase = CType(sender, GrapeCity.Win.Input.EditBase)
            ' Recalculation happens only when the user changed the value. Modified is cleared
            ' unconditionally afterwards, whether or not CalcBeppyo ran.
            If ctl.Modified Then
                CalcBeppyo()
            End If
            ctl.Modified = False
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region " メソッド "
    ''' <summary>
    ''' シートの初期化処理
    ''' </summary>
    ''' <param name="sht">シート</param>
    ''' <remarks></remarks>
    Private Sub InitializeSheet(ByVal sht As JalnorexSheetEx)
        ' These controller flags are set the same way on both sheets; InitCell runs only after
        ' they are in place.
        sht.Controller.IsFocusMoveOnEnter = False
        sht.Controller.IsCellMoveOnTab = True
        sht.Controller.IsMoveOnTab = False
        sht.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' The flag stays True for the whole fill, so any GetData reached during it returns without
        ' copying half-filled controls into the dataset.
        IsSettingData = True

        'データの内容を画面に設定する
        SetDataC06x06()
        SetDataC06x06ShunyuMeisai()
        SetDataC06x06KojoMeisai()

        IsSettingData = False
    End Sub

    ''' <summary>
    ''' C06x06データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataC06x06()
        ' Only the first row of M_HtsC06x06 is used, so the table must contain at least one row or
        ' the index throws.
        Dim row As HtsC06x06Data.M_HtsC06x06Row = ShinkokushoInputData.HtsC06x06Data.M_HtsC06x06(0)

        SetNValue(Me.txtShunyuSubTotal, row.NShunyuSubTotal)
        SetNValue(Me.txtKojoSubTotal, row.NKojoSubTotal)
        SetNValue(Me.txtSashihikiTotal, row.NSashihikiTotal)
        SetNValue(Me.txtFusoku9Jo8KoKojogaku, row.NFusoku9Jo8KoKojogaku)
        SetNValue(Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly, row.NFusoku9Jo8KoKojogakuShunyuKingakuOnly)

        SetNValue(Me.txtFusoku9Jo10KoKojogaku, row.NFusoku9Jo10KoKojogaku)
        SetNValue(Me.txtFusoku9Jo19KoKojogaku, row.NFusoku9Jo19KoKojogaku)
        SetNValue(Me.txtFusoku9Jo20KoKojogaku, row.NFusoku9Jo20KoKojogaku)
        SetNValue(Me.txtFusoku9Jo21KoKojogaku, row.NFusoku9Jo21KoKojogaku)
        SetNValue(Me.txtFusoku9Jo22KoKojogaku, row.NFusoku9Jo22KoKojogaku)
        SetNValue(Me.txtFusoku9Jo24KoKojogaku, row.NFusoku9Jo24KoKojogaku)
        SetNValue(Me.txtKojoTotal, row.NKojoTotal)

        row = Nothing
    End Sub

    ''' <summary>
    ''' C06x06_収入作付用データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataC06x06ShunyuMeisai()
        ' Dataset row r goes to sheet row r: NTekiyo to column 0 and NKingaku to column 1. Sheet
        ' rows beyond the dataset's row count are not written here.
        Dim daLength As Integer = ShinkokushoInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Count

        ' Redraw = False suppresses painting during the fill and also makes the Leave and
        ' LeaveCell handlers skip CalcBeppyo.
        shtShunyuMeisai.Redraw = False

        ' The active cell goes to the first row before the writes and again after Redraw is
        ' restored, so the sheet ends on its first row.
        shtShunyuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.FirstRow)

        For r As Integer = 0 To daLength - 1
            Dim row As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow = ShinkokushoInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai(r)
            SetNValue(shtShunyuMeisai, New GrapeCity.Win.ElTabelle.Position(0, r), row.NTekiyo)
            SetNValue(shtShunyuMeisai, New GrapeCity.Win.ElTabelle.Position(1, r), row.NKingaku)
            row = Nothing
        Next

        shtShunyuMeisai.Redraw = True
        shtShunyuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.FirstRow)
    End Sub

    ''' <summary>
    ''' C06x06_控除明細データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataC06x06KojoMeisai()
        ' Same fill as for shtShunyuMeisai, applied to shtKojoMeisai and its own table.
        Dim daLength As Integer = ShinkokushoInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Count

        shtKojoMeisai.Redraw = False

        shtKojoMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.FirstRow)

        For r As Integer = 0 To daLength - 1
            Dim row As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow = ShinkokushoInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai(r)
            SetNValue(shtKojoMeisai, New GrapeCity.Win.ElTabelle.Position(0, r), row.NTekiyo)
            SetNValue(shtKojoMeisai, New GrapeCity.Win.ElTabelle.Position(1, r), row.NKingaku)
            row = Nothing
        Next

        shtKojoMeisai.Redraw = True
        shtKojoMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.FirstRow)
    End Sub

    ''' <summary>
    ''' データをデータテーブルに取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' Returns while SetData is running, so a fill can never be read back over the data being
        ' loaded.
        If IsSettingData Then Return

        ' The summary row and both detail tables are all refreshed, so any later calculation sees
        ' the whole screen.
        GetDataC06x06()
        GetDataC06x06ShunyuMeisai()
        GetDataC06x06KojoMeisai()
    End Sub

    Private Sub GetDataC06x06()
        Dim row As HtsC06x06Data.M_HtsC06x06Row = ShinkokushoInputData.HtsC06x06Data.M_HtsC06x06(0)

        ' Writes back exactly the fields SetDataC06x06 reads, including the subtotal and total
        ' boxes.
        row.NShunyuSubTotal = Me.txtShunyuSubTotal.DBValue
        row.NKojoSubTotal = Me.txtKojoSubTotal.DBValue
        row.NSashihikiTotal = Me.txtSashihikiTotal.DBValue
        row.NFusoku9Jo8KoKojogaku = Me.txtFusoku9Jo8KoKojogaku.DBValue
        row.NFusoku9Jo8KoKojogakuShunyuKingakuOnly = Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.DBValue
        row.NFusoku9Jo10KoKojogaku = Me.txtFusoku9Jo10KoKojogaku.DBValue
        row.NFusoku9Jo19KoKojogaku = Me.txtFusoku9Jo19KoKojogaku.DBValue
        row.NFusoku9Jo20KoKojogaku = Me.txtFusoku9Jo20KoKojogaku.DBValue
        row.NFusoku9Jo21KoKojogaku = Me.txtFusoku9Jo21KoKojogaku.DBValue
        row.NFusoku9Jo22KoKojogaku = Me.txtFusoku9Jo22KoKojogaku.DBValue
        row.NFusoku9Jo24KoKojogaku = Me.txtFusoku9Jo24KoKojogaku.DBValue
        row.NKojoTotal = Me.txtKojoTotal.DBValue

        row = Nothing
    End Sub

    Private Sub GetDataC06x06ShunyuMeisai()
        Dim id As Integer = 0
        ' The table is cleared and rebuilt with exactly MaxRows rows, one per sheet row, empty
        ' ones included. MeisaiID runs from 0; for example, a 10-row sheet gives IDs 0 through 9.
        ShinkokushoInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Clear()

        Dim row As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow
        For r As Integer = 0 To shtShunyuMeisai.MaxRows - 1
            row = ShinkokushoInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow
            ' Each rebuilt row is stamped with the office and client IDs from UserContext, since
            ' the cleared rows are not reused.
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.MeisaiID = id
            row.NTekiyo = GetNValue(shtShunyuMeisai, New GrapeCity.Win.ElTabelle.Position(0, r))
            row.NKingaku = GetNValue(shtShunyuMeisai, New GrapeCity.Win.ElTabelle.Position(1, r))

            ShinkokushoInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.AddM_HtsC06x06ShunyuMeisaiRow(row)
            id += 1
        Next
        row = Nothing
    End Sub

    Private Sub GetDataC06x06KojoMeisai()
        Dim id As Integer = 0
        ' Same rebuild as the other detail table: cleared, then one row per sheet row with
        ' MeisaiID counting from 0.
        ShinkokushoInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Clear()

        Dim row As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow
        For r As Integer = 0 To shtKojoMeisai.MaxRows - 1
            row = ShinkokushoInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.MeisaiID = id
            row.NTekiyo = GetNValue(shtKojoMeisai, New GrapeCity.Win.ElTabelle.Position(0, r))
            row.NKingaku = GetNValue(shtKojoMeisai, New GrapeCity.Win.ElTabelle.Position(1, r))

            ShinkokushoInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.AddM_HtsC06x06KojoMeisaiRow(row)
            id += 1
        Next
        row = Nothing
    End Sub

    ''' <summary>
    ''' コントロール計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControl()
        'DataSetの取得
        Dim ds As System.Data.DataSet = New HtsC06x06CalcLogicGW().CalcControl(UserContext, ToDataSetShinkokushoData(ShinkokushoInputData))

        'DataSetから計算結果を反映
        SetCalcData(ds, ShinkokushoInputData)

        ' The DataSet is disposed once SetCalcData has copied its results into
        ' ShinkokushoInputData. CalcControl does not call SetData, so its results reach the
        ' dataset only, and the controls keep their displayed values.
        ds.Dispose()
        ds = Nothing
    End Sub

    ''' <summary>
    ''' 別表計算
    ''' </summary>
    ''' <remarks>フォーカス移動時（レイアウト変更も含む）にコールされる</remarks>
    Private Sub CalcBeppyo()
        ' The screen is read first so the calculation uses current input. SetData at the end then
        ' overwrites the controls, and both sheets, with the calculated values.
        GetData()

        'DataSetの取得
        Dim ds As System.Data.DataSet = New HtsC06x06CalcLogicGW().CalcBeppyo(UserContext, ToDataSetShinkokushoData(ShinkokushoInputData))

        'DataSetから計算結果を反映
        SetCalcData(ds, ShinkokushoInputData)

        ' Disposed only after SetCalcData has copied the results out.
        ds.Dispose()
        ds = Nothing

        '計算結果をコントロールに反映
        SetData()
    End Sub

    ''' <summary>
    ''' コントロールの使用不可設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabled()

        '法附則第九条第二十二項の規定による控除額
        SetEnable(Me.lblFusoku9Jo22KoKojogaku2, False)
        ' Both lblFusoku9Jo22KoKojogaku2 labels are disabled every time the page is entered.
        SetEnable(Me.lblFusoku9Jo22KoKojogaku2No, False)
    End Sub

    Private Sub SetLabelText()
        ' Labels change only when FromJigyoNendo is on or after a fixed cutoff; earlier years keep
        ' the designer text. The numbers in the text do not follow the control names:
        ' lblFusoku9Jo22KoKojogaku2 shows item 23 and lblFusoku9Jo24KoKojogaku shows item 25.
        If (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo) Then
            lblFusoku9Jo19KoKojogaku.Text = "法附則第9条第19項の規定による控除額"
            lblFusoku9Jo20KoKojogaku.Text = "法附則第9条第20項の規定による控除額"
            lblFusoku9Jo21KoKojogaku.Text = "法附則第9条第21項の規定による控除額"
            lblFusoku9Jo22KoKojogaku.Text = "法附則第9条第22項の規定による控除額"
            lblFusoku9Jo22KoKojogaku2.Text = "法附則第9条第23項の規定による控除額"
            lblFusoku9Jo24KoKojogaku.Text = "法附則第9条第25項の規定による控除額"
        End If
    End Sub

#End Region

End Class
