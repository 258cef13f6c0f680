' Drives one tree page that shows the stored row for the prefecture chosen in cboToDoFuKen, with
' five rate editors whose values can be kept as typed instead of calculated. On entering the page,
' PageAfterSelect clears every editor, recalculates the whole input data, selects the first
' prefecture and copies its row into the editors through SetData. IsSettingData is raised during
' that copy, so restoring the overwrite flags does not start a recalculation. While an
' overwritable editor has focus, F5 is enabled and toggles that editor's overwrite flag; turning
' overwrite off reruns CalcBeppyoHtsC06x14. Leaving the page runs PageCheck first, then PageSave
' writes the editors back through GetData, and then F9 is disabled.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x14
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Typed view of HtsData; every handler below reads M_HtsBasicInfo(0), so they rely on that
    ''' first row being present.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            Return Me.HtsData
        End Get
    End Property

    '処理概要
    'フォームロード処理
    '
    '
    '処理内容
    'フォームロード時の処理
    'Exceptionが発生した場合は後続処理は中断し、ユーザへ通知する。
    Private Sub frmHtsC06x14_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim No As String
            ' JigyoYoshikiKbn "0" picks the first form title for the hint text, and any other
            ' value picks the second.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                No = "『第六号様式』"
            Else
                No = "『第六号様式（その２）』"
            End If
            ' These hint labels are made visible by PageAfterSelect only when the prefecture combo
            ' has no items.
            Me.lblMessage2.Text = "　第六号様式別表十四を作成する場合は、" & No & "の「第六号様式別表十四」で"
            Me.lblMessage3.Text = "　““作成する（標準税率不適用）””を選択してください。"

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    '処理概要
    '計算結果_エンター処理
    '
    '
    '処理内容
    'フォーカスイン時の処理
    'Exceptionが発生した場合は後続処理は中断し、ユーザへ通知する。
    Private Sub resultCtrl_Enter(sender As Object, e As EventArgs) _
        Handles txtKeigenZeiritsu.Enter _
        , txt800choZeiritsu.Enter, txt800ikaZeiritsu.Enter, txt400ikaZeiritsu.Enter
        Try
            ' In the DenkiKyokyuGyoKbn case these four rate editors do not offer the F5 overwrite
            ' toggle, and F5 is left as it was.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                Exit Sub
            End If
            ' Enabling F5 here is what lets MyF5KeyDown act; the matching Leave handler disables
            ' it again, so F5 only toggles an editor that has focus.
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub txtJigyoShunyugakuZeiritsu_Enter(sender As Object, e As EventArgs) Handles txtJigyoShunyugakuZeiritsu.Enter
        Try
            ' The JigyoShunyugaku rate editor uses a different condition: it offers the toggle
            ' only when JigyoYoshikiKbn is not "0", whatever DenkiKyokyuGyoKbn is.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                Exit Sub
            End If
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '処理概要
    '計算結果_リーブ処理
    '
    '
    '処理内容
    'フォーカス移動時の処理
    'Exceptionが発生した場合は後続処理は中断し、ユーザへ通知する。
    Private Sub resultCtrl_Leave(sender As Object, e As EventArgs) _
        Handles txtKeigenZeiritsu.Leave _
        , txt800choZeiritsu.Leave, txt800ikaZeiritsu.Leave, txt400ikaZeiritsu.Leave
        Try
            ' Uses the same condition as the Enter handler, so enabling and disabling F5 stay
            ' paired for each editor.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                Exit Sub
            End If
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub txtJigyoShunyugakuZeiritsu_Leave(sender As Object, e As EventArgs) Handles txtJigyoShunyugakuZeiritsu.Leave
        Try
            ' Mirrors txtJigyoShunyugakuZeiritsu_Enter, so F5 is disabled only where it was
            ' enabled.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                Exit Sub
            End If
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    '処理概要
    '上書切替チェックイベント
    '
    '
    '処理内容
    '上書チェック
    'Exceptionが発生した場合は後続処理は中断し、ユーザへ通知する。
    Private Sub resultCtrl_OverWriteCheckedChanged() _
        Handles txtKeigenZeiritsu.OverWriteCheckedChanged _
        , txt800choZeiritsu.OverWriteCheckedChanged, txt800ikaZeiritsu.OverWriteCheckedChanged, txt400ikaZeiritsu.OverWriteCheckedChanged _
        , txtJigyoShunyugakuZeiritsu.OverWriteCheckedChanged
        Try
            ' 処理中は処理されないようにする
            If IsSettingData Then
                Exit Sub
            End If
            ' The handler has no sender, so the editor is taken from ActiveControl; this assumes
            ' the change came from the focused editor, as it does when MyF5KeyDown flips the flag.
            Dim nuControl As JalnorexResultNumericEditor =
                DirectCast(Me.ActiveControl, JalnorexResultNumericEditor)
            ' Turning overwrite off means the value should come from calculation again, so the
            ' page is recalculated; turning it on keeps whatever was typed.
            If Not nuControl.IsOverWrite Then
                CalcBeppyoHtsC06x14()
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '処理概要
    '上書切替イベント
    '
    '
    '処理内容
    '計算を再実行し表示を変更する
    'Exceptionが発生した場合は後続処理は中断し、ユーザへ通知する。
    Private Sub MyF5KeyDown() _
        Handles Me.F5KeyDown
        Try
            ' F5Enabled is set only by the Enter handlers of the overwritable editors, so when it
            ' is true the focused control is one of them and the cast below holds.
            If Not UclBaseFunction.F5Enabled Then
                Exit Sub
            End If
            ' 上書金額エディタのみフォーカスが在る前提で処理する
            Dim nuControl As JalnorexResultNumericEditor =
                DirectCast(Me.ActiveControl, JalnorexResultNumericEditor)
            ' Flipping the flag is the whole toggle; any recalculation is left to
            ' resultCtrl_OverWriteCheckedChanged.
            nuControl.IsOverWrite = Not nuControl.IsOverWrite
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '処理概要
    '画面を選択する時発生するイベント
    '
    '引　数   ：無し
    '戻り値   ：無し
    '
    '処理内容
    '発生するイベントを格納
    Protected Overrides Sub PageAfterSelect()
        ' The combo is refilled first, so the item-count checks further down reflect the current
        ' data.
        SetcboToDoFuKen()
        ' Every editor is cleared, so no values from a previous visit remain when no row is found
        ' to show.
        Me.txtShotokuTotalShotokuwari.Clear()
        Me.txt400ikaShotokuwari.Clear()
        Me.txt400ikaZeiritsu.Clear()
        Me.txt400ikaKijunhouzin.Clear()
        Me.txt800ikaShotokuwari.Clear()
        Me.txt800ikaZeiritsu.Clear()
        Me.txt800ikaKijunhouzin.Clear()
        Me.txt800choShotokuwari.Clear()
        Me.txt800choZeiritsu.Clear()
        Me.txt800choKijunhouzin.Clear()
        Me.txtTotalShotokuwari.Clear()
        Me.txtTotalKijunhouzin.Clear()
        Me.txtKeigenShotokuwari.Clear()
        Me.txtKeigenZeiritsu.Clear()
        Me.txtKeigenKijunhouzin.Clear()
        Me.txtShunyuTotal.Clear()
        Me.txtShunyuShunyuwari.Clear()
        Me.txtShunyuZeiritsu.Clear()
        Me.txtShunyuKijunhouzin.Clear()
        Me.txtJigyoShunyugakuTotal.Clear()
        Me.txtJigyoShunyugakuShunyuwari.Clear()
        Me.txtJigyoShunyugakuZeiritsu.Clear()
        Me.txtJigyoShunyugakuKijunhojin.Clear()

        If ShinkokushoInputData IsNot Nothing AndAlso ShinkokushoInputData.HtsC06x14Data IsNot Nothing Then

            ' The whole input is recalculated without limit checks before display, so the row read
            ' by SetDataC06x14 holds current results.
            HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ShinkokushoInputData)

            If Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0 Then

                ' Always starts on the first prefecture; editRow is the index that SetDataC06x14
                ' and GetData treat as the current row.
                If cboToDoFuKen.Items.Count <> 0 Then
                    Me.cboToDoFuKen.SelectedIndex = 0
                    Me.nowToDoFuKen.editRow = Me.cboToDoFuKen.SelectedIndex
                    Me.newToDoFuKenName = Me.cboToDoFuKen.Value
                End If
            End If

            SetData()
        End If

        SetControlsStateByJigyoYoshiki()

        ' 初期フォーカスコントロール設定
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
            Me.ActiveControl = Me.txtShunyuTotal ' 電気供給業
        Else
            Me.ActiveControl = Me.txt400ikaZeiritsu ' 一般法人(通常事業者)
        End If

        ' An empty combo means there are no prefecture rows, so the hint labels set in Load are
        ' shown instead of data.
        If Me.cboToDoFuKen.Items.Count = 0 Then
            Me.lblMessage1.Visible = True
            Me.lblMessage2.Visible = True
            Me.lblMessage3.Visible = True
        Else
            Me.lblMessage1.Visible = False
            Me.lblMessage2.Visible = False
            Me.lblMessage3.Visible = False
        End If

        ' F9 is enabled only when there are prefectures; PageBeforeSelect disables it again on
        ' leaving.
        If Me.cboToDoFuKen.Items.Count <> 0 Then
            SetF9KeyEnable()
        End If
    End Sub

    '処理概要
    '画面を離れる時発生するイベント
    '
    '引　数   ：無し
    '戻り値   ：
    '　　　PageBeforeSelect = True：エラーのため離れない場合
    '　　　PageBeforeSelect = False：エラーなし
    '
    '処理内容
    '発生するイベントを格納
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' A True from PageCheck keeps the user on the page without saving; otherwise the function
        ' ends without a Return and yields False.
        If PageCheck() Then
            Return True
        End If
        ' The save happens before F9 is disabled, while the current prefecture selection is still
        ' in place.
        PageSave()

        SetF9KeyDisable()

    End Function

    '処理概要
    '保存処理
    '
    '引　数   ：無し
    '戻り値   ：
    '　　　PageSave = True：エラーのため離れない場合
    '　　　PageSave = False：エラーなし
    '
    '処理内容
    '発生するイベントを格納
    Protected Overrides Function PageSave() As Boolean

        ' Ends without a Return and yields False, so saving never blocks leaving the page.
        If ShinkokushoInputData IsNot Nothing Then
            GetData()
        End If

    End Function

    '処理概要
    '必須チェック
    '
    '引　数   ：無し
    '戻り値   ：
    '　　　PageCheck = True：エラーのため離れない場合
    '　　　PageCheck = False：エラーなし
    '
    '処理内容
    '発生するイベントを格納
    Protected Overrides Function PageCheck() As Boolean

        ' The base checks run first and take precedence; the prefecture check applies only when
        ' the combo has items, so a page with no prefectures passes.
        If MyBase.PageCheck() Then
            Return True
        End If
        If cboToDoFuKen.Items.Count > 0 Then
            If Trim(Me.cboToDoFuKen.Text) = "" Then
                'コンボボックスで都道府県が選択されていません。
                HtsCommon.ShowGetErrorMessage(Me.UserContext, _
                    "Hts_Err_TodofukenErr")
                Return True
            End If
        End If

        Return False
    End Function

    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' Only a cancel made while prefectures exist reaches the base handler; every other close
        ' does nothing here.
        If (isCancel AndAlso Me.cboToDoFuKen.Items.Count <> 0) Then
            MyBase.PageCloseAfter(isCancel)
            Return
        End If
    End Sub

    '処理概要
    'データを設定
    '
    '処理内容
    'データのセットを呼び出し
    Private Sub SetData()

        ' Raised around the copy so that resultCtrl_OverWriteCheckedChanged ignores the
        ' IsOverWrite changes it makes.
        IsSettingData = True

        ' A SelectedIndex of -1 means no prefecture is chosen, so the editors stay cleared.
        If Me.cboToDoFuKen.SelectedIndex >= 0 Then
            SetDataC06x14()
        End If

        IsSettingData = False

    End Sub

    '処理概要
    'データセット
    '
    '処理内容
    '発生するイベントを格納
    Private Sub SetDataC06x14()
        ' editRow was set from the combo's SelectedIndex in PageAfterSelect, and a negative value
        ' means no selection.
        Dim index As Integer = nowToDoFuKen.editRow

        If index < 0 Then
            Exit Sub
        End If

        ' The row comes from SetcboToDoFuKenData; if it is Nothing or its table has no rows, the
        ' cleared editors stay as they are.
        Dim row As HtsC06x14Data.M_HtsC06x14Row = Me.SetcboToDoFuKenData()

        If row IsNot Nothing Then

            If row.Table.Rows.Count = 0 Then
                Exit Sub
            End If

            Me.HtsCommon.SetNValue(txtShotokuTotalShotokuwari, row.NShotokuGakuTotal)
            Me.HtsCommon.SetNValue(txt400ikaShotokuwari, row.NNen400ikaShotokuwari)
            Me.HtsCommon.SetNValue(txt400ikaZeiritsu, row.NNen400ikaZeiritsu)
            ' Each overwritable rate gets its Kbn flag right after its value, so the editor shows
            ' whether the stored value was typed over.
            Me.txt400ikaZeiritsu.IsOverWrite = row.Nen400ikaZeiritsuKbn
            Me.HtsCommon.SetNValue(txt400ikaKijunhouzin, row.NNen400ikaKijunhojin)
            Me.HtsCommon.SetNValue(txt800ikaShotokuwari, row.NNen800ikaShotokuwari)
            Me.HtsCommon.SetNValue(txt800ikaZeiritsu, row.NNen800ikaZeiritsu)
            Me.txt800ikaZeiritsu.IsOverWrite = row.Nen800ikaZeiritsuKbn
            Me.HtsCommon.SetNValue(txt800ikaKijunhouzin, row.NNen800ikaKijunhojin)
            Me.HtsCommon.SetNValue(txt800choShotokuwari, row.NNen800ChoShotokuwari)
            Me.HtsCommon.SetNValue(txt800choZeiritsu, row.NNen800ChoZeiritsu)
            Me.txt800choZeiritsu.IsOverWrite = row.Nen800ChoZeiritsuKbn
            Me.HtsCommon.SetNValue(txt800choKijunhouzin, row.NNen800ChoKijunhojin)
            Me.HtsCommon.SetNValue(txtTotalShotokuwari, row.NShotokuwariTotal)
            Me.HtsCommon.SetNValue(txtTotalKijunhouzin, row.NKijunhojinTotal)
            Me.HtsCommon.SetNValue(txtKeigenShotokuwari, row.NKeigenShotokuwari)
            Me.HtsCommon.SetNValue(txtKeigenZeiritsu, row.NKeigenZeiritsu)
            Me.txtKeigenZeiritsu.IsOverWrite = row.KeigenZeiritsuKbn
            Me.HtsCommon.SetNValue(txtKeigenKijunhouzin, row.NKeigenKijunhojin)
            ' The txtShunyuZeiritsu rate has no Kbn flag here and is not handled by the overwrite
            ' handlers.
            Me.HtsCommon.SetNValue(txtShunyuTotal, row.NShunyugakuTotal)
            Me.HtsCommon.SetNValue(txtShunyuShunyuwari, row.NShunyugakuShunyuwari)
            Me.HtsCommon.SetNValue(txtShunyuZeiritsu, row.NShunyugakuZeiritsu)
            Me.HtsCommon.SetNValue(txtShunyuKijunhouzin, row.NShunyugakuKijunhojin)
            Me.HtsCommon.SetNValue(txtJigyoShunyugakuTotal, row.NJigyoShunyugakuTotal)
            Me.HtsCommon.SetNValue(txtJigyoShunyugakuShunyuwari, row.NJigyoShunyugakuShunyuwari)
            Me.HtsCommon.SetNValue(txtJigyoShunyugakuZeiritsu, row.NJigyoShunyugakuZeiritsu)
            Me.txtJigyoShunyugakuZeiritsu.IsOverWrite = row.JigyoShunyugakuZeiritsuKbn
            Me.HtsCommon.SetNValue(txtJigyoShunyugakuKijunhojin, row.NJigyoShunyugakuKijunhojin)
        End If

    End Sub

    '処理概要
    '入力されたデータを全て取る
    '
    '処理内容
    'データをRowにコーピー
    Private Sub GetData()
        ' Same guard as SetDataC06x14: with no selected prefecture, nothing is written back.
        Dim index As Integer = nowToDoFuKen.editRow

        If index < 0 Then
            Exit Sub
        End If

        GetDataC06x14()
    End Sub
End Class
