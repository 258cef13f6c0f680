Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports DataUtility = Jalnorex.Pap05.Framework.Library.Util.DataUtility


Partial Public Class frmHtsB07x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region " プロパティ"

    ''' <summary>
    ''' Typed view of the base page's HtsData. The cast runs on every access, so it always reflects
    ''' whatever data object the base holds at that moment.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            ' CType returns Nothing when HtsData is Nothing. It throws if HtsData is another type.
            Return CType(MyBase.HtsData, Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region " オーバーライドメソッド"

    ''' <summary>
    ''' Calculates and refills the page only when both the input data and its HtsChihoBasicInfoData
    ''' are present. Otherwise the controls keep what they show, and only the function-key states
    ''' change.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try
            ' UclBaseFunction may be Nothing. Key states are set only when it exists, but the data
            ' and F9 steps below run either way.
            If Not IsNothing(UclBaseFunction) Then
                ' These function keys stay off for this page. Only the focus handlers switch
                ' functions on and off.
                UclBaseFunction.F5Enabled = False
                UclBaseFunction.F6Enabled = False
                UclBaseFunction.F7Enabled = False
                UclBaseFunction.F8Enabled = False
                UclBaseFunction.F11Enabled = False
            End If
            ' SetData follows the calculation, so the page is filled only after
            ' CalcHtsAllNoLimitCheck has run on the same ShinkokushoInputData.
            If ShinkokushoInputData IsNot Nothing _
            AndAlso ShinkokushoInputData.HtsChihoBasicInfoData IsNot Nothing Then
                'HTS計算
                Jalnorex.Pap05.Hts.UI2025.HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
                'データセット処理
                SetData(True)
            End If

            ' This is paired with SetF9KeyDisable in PageBeforeSelect.
            SetF9KeyEnable()
        Catch ex As Exception
            ' The error is turned into a message through GetErrorMessage and not rethrown, so an
            ' exception here does not reach the caller of PageAfterSelect.
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' Runs validation, then saves, then turns F9 off. Keep this order: saving or disabling F9 on a
    ''' page that keeps focus would put the saved data and the key state out of step with what
    ''' PageAfterSelect expects.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' The page keeps focus on an error. In that case nothing is saved and F9 is not
            ' disabled.
            If PageCheck() Then
                Return True
            End If

            ' On success the function ends without a Return, so it yields False and the move goes
            ' ahead.
            PageSave()

            SetF9KeyDisable()

        Catch ex As Exception
            ' If the check or the save throws, the message is shown and the function ends with its
            ' default value False.
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Function

    ''' <summary>
    ''' True means the page has an error and must not be left. Base checks run first, and if they
    ''' fail the date checks are skipped.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        ' When the base check reports an error, this returns at once. The sheet's cells are then
        ' left untouched, including any error marks from an earlier run.
        If MyBase.PageCheck() Then
            Return True
        End If

        ' 日付エラーフラグ
        Dim BooNDateSettingErrorFlag As Boolean = False
        ' データのチェック
        Dim dateData As Object      ' 取得データ格納変数（先）
        Dim dateNextData As Object  ' 取得データ格納変数（後）

        ' 行インデックス
        Dim intSakiNo As Integer = 0

        ' Painting is suspended while eight cells per pair are cleared and possibly marked again.
        ' All marks are cleared before the test, so a pair corrected since the last check loses
        ' its error state, and only pairs that fail this time are marked below.
        shtSonkinSannyu.Redraw = False

        ' 対の行数
        Dim intRowCnt As Integer = shtSonkinSannyu.MaxRows / 2
        ' Rows are taken in pairs: row 2k holds the earlier date and row 2k+1 the later one. With
        ' MaxRows 10 there are 5 pairs: (0,1), (2,3) up to (8,9).
        For intCnt As Integer = 0 To intRowCnt - 1

            ' 先
            shtSonkinSannyu.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(0, intSakiNo))
            shtSonkinSannyu.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(1, intSakiNo))
            shtSonkinSannyu.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(3, intSakiNo))
            shtSonkinSannyu.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(5, intSakiNo))
            ' 後
            shtSonkinSannyu.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(0, intSakiNo + 1))
            shtSonkinSannyu.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(1, intSakiNo + 1))
            shtSonkinSannyu.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(3, intSakiNo + 1))
            shtSonkinSannyu.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(5, intSakiNo + 1))

            ' データ(日付)の取得（パラメータ：シートオブジェクト、項目セットインデックス）
            dateData = Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetNDateValue(Me.shtSonkinSannyu, intSakiNo, 0, 1, 3, 5)
            ' Each call builds one row's date from columns 0, 1, 3 and 5. Column 0 is the era cell
            ' that gets its editor in Load. This method treats DBNull.Value as a row with no date
            ' entered.
            dateNextData = Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetNDateValue(Me.shtSonkinSannyu, intSakiNo + 1, 0, 1, 3, 5)

            ' 日付データ相関チェック
            ' ①対での入力をチェック
            ' ②どちらも入力されている場合
            '    日付(後) < 日付(先) はエラー
            If (dateData Is DBNull.Value) Xor (dateNextData Is DBNull.Value) Then
                ' Exactly one row of the pair has a date. Example: earlier row filled and later
                ' row empty gives True Xor False, so all eight cells of the pair are marked. Both
                ' empty gives False Xor False, and the pair passes.
                shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(0, intSakiNo))
                shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(1, intSakiNo))
                shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(3, intSakiNo))
                shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(5, intSakiNo))
                shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(0, intSakiNo + 1))
                shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(1, intSakiNo + 1))
                shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(3, intSakiNo + 1))
                shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(5, intSakiNo + 1))
                ' The flag only records that some pair failed. The loop keeps going, so every
                ' failing pair is marked in the same pass.
                BooNDateSettingErrorFlag = True
            Else
                ' Reached when the pair is either fully empty or fully filled. Only the filled
                ' case needs the order test.
                If dateData IsNot DBNull.Value AndAlso dateNextData IsNot DBNull.Value Then
                    ' Equal dates pass. Only a later date that falls before its earlier date is an
                    ' error.
                    If CDate(dateNextData) < CDate(dateData) Then
                        ' Example: earlier row on day 10 and later row on day 3 of the same month
                        ' gives 3 < 10, so the whole pair is marked. Day 10 and day 10 is not
                        ' less, so it passes.
                        shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(0, intSakiNo))
                        shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(1, intSakiNo))
                        shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(3, intSakiNo))
                        shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(5, intSakiNo))
                        shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(0, intSakiNo + 1))
                        shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(1, intSakiNo + 1))
                        shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(3, intSakiNo + 1))
                        shtSonkinSannyu.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(5, intSakiNo + 1))
                        BooNDateSettingErrorFlag = True
                    End If
                End If
            End If
            ' 次の対の行へ
            intSakiNo += 2
        Next

        shtSonkinSannyu.Redraw = True

        If BooNDateSettingErrorFlag Then
            ' A single message covers every failing pair. The failing cells are already marked.
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Hts_Err_Date")
            ' Returning True keeps the page, so PageBeforeSelect skips PageSave and leaves F9 as
            ' it is.
            Return True
        End If

        ' Every pair is either empty or in order.
        Return False

    End Function

    ''' <summary>
    ''' Reads the page values, then runs the control-side calculation. PageBeforeSelect calls it
    ''' without using the Boolean result.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        ' GetData must run before the calculation so that it works on the values now on the page.
        ' The function has no Return, so it yields False.
        GetData(True)

        CalcControlHtsB07x01()

    End Function

    ''' <summary>
    ''' Any key other than Tab, and any key on another control, goes to the base class unchanged.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Try
            ' Tab from the combo jumps to the sheet's first cell. Returning True consumes the key,
            ' so the base class does not move focus as well.
            If Me.ActiveControl.Name = cboShotokuKojoGendoGaku.Name Then
                If keyData = Keys.Tab Then
                    shtSonkinSannyu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                    shtSonkinSannyu.Focus()
                    Return True
                End If
            End If
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            ' On an exception the message is shown and the function ends with its default False,
            ' so the key is not reported as handled.
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Function

#End Region

#Region " イベント処理"

#Region " 機能 "
    ''' <summary>
    ''' Runs once when the form loads. It sets how keys move in the sheet, fills the limit-ratio
    ''' combo with two items and gives every row's era cell the same editor. The pair loop here
    ''' reads row i + 1, as PageCheck does, so the sheet's rows are taken two at a time.
    ''' </summary>
    Private Sub frmHtsB07x01_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' Enter stays in the sheet, and Tab moves between cells instead of leaving the sheet.
            shtSonkinSannyu.Controller.IsFocusMoveOnEnter = False
            shtSonkinSannyu.Controller.IsCellMoveOnTab = True
            shtSonkinSannyu.Controller.IsMoveOnTab = False
            shtSonkinSannyu.Controller.InitCell()


            '所得金額控除限度額割合コンボボックスの項目
            Dim sbRow1(1) As String
            ' The shown text is a percentage. Each item's value is taken from sbRowValue1 at the
            ' same index, so the two arrays must stay the same length and order.
            sbRow1(0) = "100"
            sbRow1(1) = "50"


            Dim sbRowValue1(1) As String
            ' The stored value is a code, not the percentage. "50" is shown but "4" is stored.
            sbRowValue1(0) = "0"
            sbRowValue1(1) = "4"

            ' Items are added in array order. Index 0 shows 100 with value 0, and index 1 shows 50
            ' with value 4.
            For intIndex As Integer = 0 To sbRow1.Length - 1
                cboShotokuKojoGendoGaku.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, sbRow1(intIndex), Nothing, sbRowValue1(intIndex)))
            Next

            '元号コンボエディタ
            Dim ComboItem1 As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = Jalnorex.Pap05.Hts.UI2025.HtsCommon.SheetEraComboBoxEditor(shtSonkinSannyu.Columns(0).Width)

            ' One era editor instance is shared by column 0 of every row. Step 2 sets both rows of
            ' a pair in each pass.
            For i As Integer = 0 To shtSonkinSannyu.MaxRows - 1 Step 2
                '元号列にエディタを設定する
                shtSonkinSannyu(0, i).Editor = ComboItem1
                ' With MaxRows 10 the loop visits i = 0, 2, 4, 6 and 8 and sets rows 0 to 9. Every
                ' row shares the single editor, whose width was taken from column 0 when it was
                ' made.
                shtSonkinSannyu(0, i + 1).Editor = ComboItem1

            Next
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "その他コントロール"

    ''' <summary>
    ''' One handler serves all three option buttons. A recalculation follows any change of the
    ''' selection, whichever button raised it.
    ''' </summary>
    Private Sub optKessonkinSonkinSannyuKbn1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optKessonkinSonkinSannyuKbn1.CheckedChanged, optKessonkinSonkinSannyuKbn2.CheckedChanged, optKessonkinSonkinSannyuKbn3.CheckedChanged
        Try
            ' While SetData is filling the page, changing the option must not start a
            ' recalculation.
            If IsSettingData = False Then
                CalcBeppyoHtsB07x01()
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Any change of the selected ratio recalculates, unless SetData is filling the page. Its error
    ''' message is fixed text rather than one built by GetErrorMessage.
    ''' </summary>
    Private Sub cboShotokuKojoGendoGaku_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboShotokuKojoGendoGaku.SelectedIndexChanged
        Try
            If IsSettingData = False Then
                CalcBeppyoHtsB07x01()
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage("所得金額控除限度額割合を変更時にエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub cboShotokuKojoGendoGaku_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboShotokuKojoGendoGaku.KeyExit
        Try
            ' Other exit keys are left to the combo's own handling.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                ' This repeats the Tab jump of ProcessDialogKey for the case where the combo
                ' raises KeyExit.
                shtSonkinSannyu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtKojoMaeShotokuKingaku_Enter(sender As Object, e As EventArgs) Handles txtKojoMaeShotokuKingaku.Enter
        Try
            ' Functions are on only while this field has focus. They are switched off again in the
            ' Leave handler.
            Me.EnabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' In this file, every field that calls EnabledFunction on Enter calls DisabledFunction on
    ''' Leave, which keeps the two calls balanced.
    ''' </summary>
    Private Sub txtKojoMaeShotokuKingaku_Leave(sender As Object, e As EventArgs) Handles txtKojoMaeShotokuKingaku.Leave
        Try
            Me.DisabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    Private Sub txtKojoMaeShotokuKingaku_OverWriteCheckedChanged() Handles txtKojoMaeShotokuKingaku.OverWriteCheckedChanged
        Try

            If IsSettingData = False Then
                ' 上書き
                If txtKojoMaeShotokuKingaku.IsOverWrite = False Then
                    ' Runs only once overwrite is off again. Switching overwrite on leaves the
                    ' typed value and triggers no calculation here.
                    CalcBeppyoHtsB07x01()
                End If
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    Private Sub cboShotokuKojoGendoGaku_Enter(sender As Object, e As EventArgs) Handles cboShotokuKojoGendoGaku.Enter
        Me.EnabledFunction()

    End Sub

    Private Sub cboShotokuKojoGendoGaku_Leave(sender As Object, e As EventArgs) Handles cboShotokuKojoGendoGaku.Leave
        Me.DisabledFunction()

    End Sub

    ''' <summary>
    ''' Guarded like the text fields: nothing runs during SetData, and only leaving overwrite mode
    ''' recalculates.
    ''' </summary>
    Private Sub cboShotokuKojoGendoGaku_OverWriteCheckedChanged() Handles cboShotokuKojoGendoGaku.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Return
            End If

            ' 上書き
            If cboShotokuKojoGendoGaku.IsOverWrite = False Then
                CalcBeppyoHtsB07x01()
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage("所得金額控除限度額の上書切替時にエラーが発生しました。", ex)
        End Try

    End Sub

    Private Sub txtTokiSaigaiKojoMisumiKessonGaku_Enter(sender As Object, e As EventArgs) Handles txtTokiSaigaiKojoMisumiKessonGaku.Enter
        Try
            Me.EnabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    Private Sub txtTokiSaigaiKojoMisumiKessonGaku_Leave(sender As Object, e As EventArgs) Handles txtTokiSaigaiKojoMisumiKessonGaku.Leave
        Try
            Me.DisabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    Private Sub txtTokiSaigaiKojoMisumiKessonGaku_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTokiSaigaiKojoMisumiKessonGaku.KeyExit
        Try
            ' Any other exit key leaves the active position unchanged.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                ' Right or Shift+Tab goes back into the sheet at column 10 of the earlier row of
                ' the last pair. With MaxRows 10 that is row 8.
                shtSonkinSannyu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(10, shtSonkinSannyu.MaxRows - 2)
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    Private Sub txtTokiSaigaiKojoMisumiKessonGaku_OverWriteCheckedChanged() Handles txtTokiSaigaiKojoMisumiKessonGaku.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Return
            End If

            ' 上書き
            If txtTokiSaigaiKojoMisumiKessonGaku.IsOverWrite = False Then
                ' As with the other amount fields, turning overwrite on keeps the typed amount and
                ' does not recalculate.
                Me.CalcBeppyoHtsB07x01()
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

#End Region

#End Region

#Region " 計算"
    Private Sub txtTokiSaigaiKurimodoshiGaku_Enter(sender As Object, e As EventArgs) Handles txtTokiSaigaiKurimodoshiGaku.Enter
        Try
            Me.EnabledFunction()
        Catch ex As Exception
            ' These two handlers pass ex.Message straight to ShowErrorMessage and do not go
            ' through GetErrorMessage.
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub txtTokiSaigaiKurimodoshiGaku_Leave(sender As Object, e As EventArgs) Handles txtTokiSaigaiKurimodoshiGaku.Leave
        Try
            Me.DisabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub txtTokiSaigaiKurimodoshiGaku_OverWriteCheckedChanged() Handles txtTokiSaigaiKurimodoshiGaku.OverWriteCheckedChanged
        Try
            ' HTSデータセット中は動作しない
            If IsSettingData Then
                Return
            End If

            ' 上書き
            If UIUtil.GetResultTextState(txtTokiSaigaiKurimodoshiGaku) = UIUtil.TextState.Overwritten Then
                ' This check is the opposite of the IsOverWrite = False checks used for other
                ' fields. It recalculates when GetResultTextState reports the Overwritten state.
                CalcBeppyoHtsB07x01()
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub txtTokiAoiroKojoMisumiKessonGaku_Enter(sender As Object, e As EventArgs) Handles txtTokiAoiroKojoMisumiKessonGaku.Enter
        Try
            Me.EnabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    Private Sub txtTokiAoiroKojoMisumiKessonGaku_Leave(sender As Object, e As EventArgs) Handles txtTokiAoiroKojoMisumiKessonGaku.Leave
        Try
            Me.DisabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    Private Sub txtTokiAoiroKojoMisumiKessonGaku_OverWriteCheckedChanged() Handles txtTokiAoiroKojoMisumiKessonGaku.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Return
            End If

            ' 上書き
            If txtTokiAoiroKojoMisumiKessonGaku.IsOverWrite = False Then
                ' Same rule as the other IsOverWrite fields: recalculation follows only the switch
                ' back out of overwrite mode.
                CalcBeppyoHtsB07x01()
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    Private Sub txtTokiAoiroKurimodoshiGaku_Enter(sender As Object, e As EventArgs) Handles txtTokiAoiroKurimodoshiGaku.Enter
        Try
            Me.EnabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try

    End Sub

    Private Sub txtTokiAoiroKurimodoshiGaku_Leave(sender As Object, e As EventArgs) Handles txtTokiAoiroKurimodoshiGaku.Leave
        Try
            Me.DisabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try

    End Sub

    Private Sub txtTokiAoiroKurimodoshiGaku_OverWriteCheckedChanged() Handles txtTokiAoiroKurimodoshiGaku.OverWriteCheckedChanged
        Try
            ' HTSデータセット中は動作しない
            If IsSettingData Then
                Return
            End If

            ' 上書き
            If UIUtil.GetResultTextState(txtTokiAoiroKurimodoshiGaku) = UIUtil.TextState.Overwritten Then
                ' Like the Saigai counterpart above, this calculates when the state reads
                ' Overwritten, not when overwrite is turned off.
                CalcBeppyoHtsB07x01()
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region " 災害損失"

    ''' <summary>
    ''' One handler serves the six amount fields listed in Handles. Entering any of them switches
    ''' functions on, and the Leave handler below switches them off.
    ''' </summary>
    Private Sub SaigaiSonshitsuJalnorexResultNumericEditor_Enter(sender As Object, e As EventArgs) Handles txtMesshitsuTanaoroshiGaku.Enter, txtMesshitsuKoteiGaku.Enter, txtKaifukuTanaoroshiGaku.Enter, txtKaifukuKoteiGaku.Enter, txtHasseiKakudaiBoshiTanaoroshiGaku.Enter, txtHasseiKakudaiBoshiKoteiGaku.Enter
        Try
            Me.EnabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub SaigaiSonshitsuJalnorexResultNumericEditor_Leave(sender As Object, e As EventArgs) Handles txtMesshitsuTanaoroshiGaku.Leave, txtMesshitsuKoteiGaku.Leave, txtKaifukuTanaoroshiGaku.Leave, txtKaifukuKoteiGaku.Leave, txtHasseiKakudaiBoshiTanaoroshiGaku.Leave, txtHasseiKakudaiBoshiKoteiGaku.Leave
        Try
            Me.DisabledFunction()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub SaigaiSonshitsuJalnorexResultNumericEditor_OverWriteCheckedChanged() Handles txtMesshitsuTanaoroshiGaku.OverWriteCheckedChanged, txtMesshitsuKoteiGaku.OverWriteCheckedChanged, txtKaifukuTanaoroshiGaku.OverWriteCheckedChanged, txtKaifukuKoteiGaku.OverWriteCheckedChanged, txtHasseiKakudaiBoshiTanaoroshiGaku.OverWriteCheckedChanged, txtHasseiKakudaiBoshiKoteiGaku.OverWriteCheckedChanged
        Try
            ' HTSデータセット中は動作しない
            If IsSettingData Then
                Return
            End If

            ' 上書き
            ' 複数のコントロールで共用するため、状態はActiveControlから取得する。
            If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.Overwritten Then

                ' The state read belongs to whichever control has focus when the event fires. The
                ' calculation runs when that state reads Overwritten, as in the other
                ' GetResultTextState checks.
                CalcBeppyoHtsB07x01()
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub
#End Region

    Private Sub txtKojoMaeShotokuKingaku_Validated(sender As Object, e As EventArgs) Handles txtKojoMaeShotokuKingaku.Validated
        Try
            ' Modified is reset only after the calculation succeeds. If CalcBeppyoHtsB07x01
            ' throws, the flag stays set and the next Validated tries again.
            If Me.txtKojoMaeShotokuKingaku.Modified Then
                Me.CalcBeppyoHtsB07x01()
                ' The reset comes after the call, so the next Validated recalculates only if the
                ' field is edited again.
                Me.txtKojoMaeShotokuKingaku.Modified = False
            End If
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

End Class
