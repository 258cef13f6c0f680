' Edits one disaster-loss deficit detail row in the input dataset, moving values between the
' form's editors and that row and running two gateway calculations. When the page is shown, it
' recalculates all schedules, fills the controls through SetData and enables F9. Before the page
' is left, it validates the two refund-year ranges, copies the controls back through GetData and
' runs the control calculation. Editing either carry-back amount runs the schedule calculation,
' which saves the controls, calculates, applies the results and redisplays them. IsSettingData is
' raised while the controls are being filled, and GetData skips its copy while it is set.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Attributes
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.Event
Imports Jalnorex.Pap05.Framework.Data.Utilities
Imports Jalnorex.Pap05.Framework.UI.Utilities
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsSaigaiKesson
    Inherits frmHtsTreePageBase

#Region "初期処理"

    ''' <summary>初期処理</summary>
    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "クラス変数"
    'HtsDataとして使用するDataを返す(キャストはこのプロパティの中で１度だけ行う)
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' Every read and write of the detail row goes through this cast; if HtsData is not an
            ' HtsShinkokushoInputData, DirectCast throws InvalidCastException.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "オーバーライド関数 ページ活性時処理"

    ''' <summary>ページを離れる前の処理</summary>
    Protected Overrides Function PageSave() As Boolean
        ' GetData runs before the calculation because the calculation reads ShinkokushoInputData,
        ' not the controls. Errors are shown here and the function returns True.
        Try
            '画面のコントロールに入力された値をDataSetのテーブルへ反映
            GetData()
            '数値計算処理をコントロールへの入力で行った場合
            CalcControlHtsSaigaiKesson()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Without an error the function reaches End Function with no Return, yielding the
            ' default False, which PageBeforeSelect reads as a successful save.
            Return True
        End Try
    End Function

    ''' <summary>キャンセルより呼ばれる関数 選択中のページのキャンセル前処理を行う</summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Validation runs before saving, so an invalid year range is never written to the row; F9
        ' is disabled only after both succeed, since a True from either returns early.
        Try
            'エラー発生時
            If PageCheck() Then Return True

            '保存
            If PageSave() Then Return True

            'F9ボタンを非活性にする
            SetF9KeyDisable()

        Catch ex As Exception
            ' Exceptions here are only displayed; the function then falls through and yields
            ' False.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>選択中のページ処理(活性状態となる直前に処理)を行う</summary>
    Protected Overrides Sub PageAfterSelect()
        ' The all-schedule calculation runs before SetData so the controls show freshly computed
        ' amounts rather than values left in the row from earlier.
        Try
            '別表計算ロジック
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            'DataSetのテーブルから画面のコントロールへ値の表示を行う
            SetData()

            'NO1　取得情報の表示　表示後、起動時フォーカスを設定
            txtKurimodoshiKessonKingaku1.Select()

            'F9ボタンを活性にする
            SetF9KeyEnable()

        Catch ex As Exception
            ' A failure skips the remaining steps, so focus and the F9 state are not set on that
            ' path.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>チェック処理</summary>
    Protected Overrides Function PageCheck() As Boolean

        '必須チェックを行う
        If MyBase.PageCheck() Then Return True

        '必須チェック後の入力チェック

        'エラー表示引く
        ClearErrorField(Me)

        ' A refund-year pair passes when both ends are empty, or when both are filled and From is
        ' not greater than To; any other state shows Hts_Err_Date, marks the fields and returns
        ' True. DBNull in DBValue means the editor is empty.
        If txtKurimodoshiKampuNendo1From.DBValue IsNot DBNull.Value AndAlso
            txtKurimodoshiKampuNendo1To.DBValue IsNot DBNull.Value Then

            ' Equal From and To values pass, because only a strictly greater From is rejected.
            If txtKurimodoshiKampuNendo1From.Value > txtKurimodoshiKampuNendo1To.Value Then

                '日付が開始年月日＞終了年月日の場合
                HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Date")

                'エラー表示
                txtKurimodoshiKampuNendo1From.SetError()
                ' Both ends are flagged because either one could be the wrong value.
                txtKurimodoshiKampuNendo1To.SetError()

                'フォーカス設定
                txtKurimodoshiKampuNendo1From.Focus()
                ' Returning here means the second pair is not checked while the first has an
                ' error.
                Return True
            End If

        ElseIf txtKurimodoshiKampuNendo1From.DBValue IsNot DBNull.Value OrElse
            txtKurimodoshiKampuNendo1To.DBValue IsNot DBNull.Value Then

            ' Only one end is filled on this branch, since the both-filled case was handled above.
            HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Date")

            ' The empty end is the one flagged and focused, so the user is taken to the field
            ' still missing.
            If txtKurimodoshiKampuNendo1From.DBValue IsNot DBNull.Value Then

                'エラー表示
                txtKurimodoshiKampuNendo1To.SetError()

                'フォーカス設定
                txtKurimodoshiKampuNendo1To.Focus()

            Else

                'エラー表示
                txtKurimodoshiKampuNendo1From.SetError()

                'フォーカス設定
                txtKurimodoshiKampuNendo1From.Focus()

            End If

            ' True blocks the page change.
            Return True
        End If


        ' The second refund-year pair follows the same rules as the first.
        If txtKurimodoshiKampuNendo2From.DBValue IsNot DBNull.Value AndAlso
            txtKurimodoshiKampuNendo2To.DBValue IsNot DBNull.Value Then

            If txtKurimodoshiKampuNendo2From.Value > txtKurimodoshiKampuNendo2To.Value Then

                '日付が開始年月日＞終了年月日の場合
                HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Date")

                'エラー表示
                txtKurimodoshiKampuNendo2From.SetError()
                txtKurimodoshiKampuNendo2To.SetError()

                'フォーカス設定
                txtKurimodoshiKampuNendo2From.Focus()
                Return True
            End If

        ElseIf txtKurimodoshiKampuNendo2From.DBValue IsNot DBNull.Value OrElse
            txtKurimodoshiKampuNendo2To.DBValue IsNot DBNull.Value Then

            HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Date")

            ' As with the first pair, the empty end receives the error mark and focus.
            If txtKurimodoshiKampuNendo2From.DBValue IsNot DBNull.Value Then

                'エラー表示
                txtKurimodoshiKampuNendo2To.SetError()

                'フォーカス設定
                txtKurimodoshiKampuNendo2To.Focus()

            Else

                'エラー表示
                txtKurimodoshiKampuNendo2From.SetError()

                'フォーカス設定
                txtKurimodoshiKampuNendo2From.Focus()

            End If

            ' Passing both checks falls through to End Function and yields False, meaning the page
            ' is valid.
            Return True
        End If

    End Function

#End Region

#Region "コントロールからのイベント処理"

    ''' <summary>イベントプロシージャ(数値の入力後処理)</summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>入力中に値の合計を行い、入力された計によりフォーカスの移動を行う</remarks>
    Private Sub txtInput_Validated(sender As Object, e As EventArgs) Handles txtKurimodoshiKessonKingaku1.Validated, txtKurimodoshiKessonKingaku2.Validated

        ' Only the two carry-back amount editors are wired to this handler, so the cast always has
        ' a numeric editor to work on.
        Dim ctrlNumEditor As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)

        ' Modified gates the recalculation, so leaving an editor without changing it makes no
        ' gateway call.
        If ctrlNumEditor.Modified Then

            '別表の再計算
            CalcBeppyoHtsSaigaiKesson()

            ' Resetting the flag makes the next Validated without new input skip the
            ' recalculation.
            ctrlNumEditor.Modified = False

        End If

    End Sub

    ''' <summary> 別表再計算ロジックにより計算した金額もコントロールに反映させる</summary>
    Private Sub SetData()

        '画面にセットする間は共通項目処理をスルーする
        IsSettingData = True
        ' While the flag is True, GetData returns at once, so any GetData call made while the
        ' controls are being filled writes nothing back to the row.
        SetDataSaigaiKesson()
        ' The flag is cleared only after every control holds its row value.
        IsSettingData = False

    End Sub

#Region "明細設定 損失欠損金額の明細"
    ''' <summary>画面-DtaSet間のデータ移送　損失欠損金額の明細</summary>
    Private Sub SetDataSaigaiKesson()

        Dim dr As HtsSaigaiKessonData.M_HtsSaigaiKessonRow
        ' The detail lives in row 0 of M_HtsSaigaiKesson; that row must already exist, or indexing
        ' throws.
        dr = ShinkokushoInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson(0)

        '災害による損失金額
        txtSaigaiKessonKingaku.DBValue = dr.NSaigaiKessonKingaku

        '欠損金の繰り戻し額
        txtKampuNendoKurimodoshiKingaku.DBValue = dr.NKampuNendoKurimodoshiKingaku

        '繰り戻す還付所得事業年度
        txtKurimodoshiKampuNendo1From.DBValue = dr.NKurimodoshiKampuNendo1From
        txtKurimodoshiKampuNendo1To.DBValue = dr.NKurimodoshiKampuNendo1To

        '繰り戻す還付所得事業年度その２
        txtKurimodoshiKampuNendo2From.DBValue = dr.NKurimodoshiKampuNendo2From
        txtKurimodoshiKampuNendo2To.DBValue = dr.NKurimodoshiKampuNendo2To

        '繰り戻す災害損失欠損金額１
        txtKurimodoshiKessonKingaku1.DBValue = dr.NKurimodoshiKessonKingaku1

        '繰り戻す災害損失欠損金額２（前々期以前を控除して求める金額）
        txtKurimodoshiKessonKingaku2.DBValue = dr.NKurimodoshiKessonKingaku2

        ' Clearing the local only drops this reference; the row itself stays in the dataset.
        dr = Nothing

    End Sub
#End Region

    ''' <summary>Contorlの値をData（DateSet）にセット</summary>
    Private Sub GetData()

        ' Skipped while SetData is filling the controls, so the row is not overwritten with partly
        ' loaded values.
        If IsSettingData Then Return

        Call GetDataSaigaiKesson()

    End Sub

#Region "明細取得 損失欠損金額の明細"

    ''' <summary>画面-DtaSet間のデータ移送　損失欠損金額の明細</summary>
    Private Sub GetDataSaigaiKesson()

        Dim dr As HtsSaigaiKessonData.M_HtsSaigaiKessonRow
        ' These assignments mirror SetDataSaigaiKesson field for field, so a field added to one
        ' method needs adding to the other.
        dr = ShinkokushoInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson(0)

        '災害による損失金額
        dr.NSaigaiKessonKingaku = txtSaigaiKessonKingaku.DBValue

        '欠損金の繰り戻し額
        dr.NKampuNendoKurimodoshiKingaku = txtKampuNendoKurimodoshiKingaku.DBValue

        '繰り戻す還付所得事業年度
        dr.NKurimodoshiKampuNendo1From = txtKurimodoshiKampuNendo1From.DBValue
        dr.NKurimodoshiKampuNendo1To = txtKurimodoshiKampuNendo1To.DBValue

        '繰り戻す還付所得事業年度その２
        dr.NKurimodoshiKampuNendo2From = txtKurimodoshiKampuNendo2From.DBValue
        dr.NKurimodoshiKampuNendo2To = txtKurimodoshiKampuNendo2To.DBValue

        '繰り戻す災害損失欠損金額１
        dr.NKurimodoshiKessonKingaku1 = txtKurimodoshiKessonKingaku1.DBValue

        '繰り戻す災害損失欠損金額２（前々期以前を控除して求める金額）
        dr.NKurimodoshiKessonKingaku2 = txtKurimodoshiKessonKingaku2.DBValue

        dr = Nothing

    End Sub

#End Region

#End Region

#Region "数値計算処理"

    ''' <summary>数値計算ロジックによる数値の更新 （内部計算）</summary>
    Private Sub CalcControlHtsSaigaiKesson()

        ' CalcControl receives the whole input data converted to a DataSet and returns its results
        ' as a DataSet.
        Dim logic As New HtsSaigaiKessonCalcLogicGW
        ' This empty DataSet is replaced by the gateway's result two statements below.
        Dim retData As New DataSet

        '数値計算ロジック
        retData = logic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'テーブルから画面項目への変換
        HtsCommon.SetCalcData(retData, ShinkokushoInputData)

        ' Only the returned DataSet is disposed, after SetCalcData has applied its values to
        ' ShinkokushoInputData.
        retData.Dispose()
        retData = Nothing
        logic = Nothing

    End Sub

    ''' <summary>別表数値計算ロジックによる数値の更新</summary>
    Private Sub CalcBeppyoHtsSaigaiKesson()

        ' Unlike the control calculation run from PageSave, this one copies the controls into the
        ' row first and redisplays afterward, because it runs while the page is still being
        ' edited.
        Dim logic As New HtsSaigaiKessonCalcLogicGW
        Dim retData As New DataSet

        '計算を行う前の入力項目を反映
        GetData()

        '別表数値計算ロジック
        retData = logic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'テーブルから画面項目への変換
        HtsCommon.SetCalcData(retData, ShinkokushoInputData)

        '別表再計算ロジックにより計算した金額もコントロールに反映させる
        SetData()

        ' The result is disposed only after SetData has shown the recalculated amounts.
        retData.Dispose()
        retData = Nothing
        logic = Nothing

    End Sub

#End Region

End Class
