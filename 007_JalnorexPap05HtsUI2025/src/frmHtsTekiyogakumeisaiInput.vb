' Edits the applied-amount detail of a tax return: a few common fields (提出区分, 業種番号, 事業種目) and a
' multi-row sheet where each record has a 措置法名称・適用条項 text, a 区分番号 and an 適用額 on sub-row 0, and 別表
' texts on sub-row 1. Load gets an HtsShinkokushoInputData either from a gateway after taking an
' L3 exclusion lock, or from a holder passed in by the opening form. It runs the full calculation
' and then SetData copies the data into the controls. Edits travel back through GetData, which
' reads the grid into the typed rows, optionally drops blank rows and renumbers MeisaiID. The row
' commands F6/F7/F8/SF8 keep grid MRows, data rows, MaxMeisaiID and row-header captions in step.
' Closing either saves through the gateway, when the form was not opened from
' frmHtsShinkokushoInput and its lock succeeded, or hands control back to that parent form.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' The form keeps several flags that are set by one handler and read by another. isSettingData
''' silences recalculation while controls are being filled. isShiftTabKey and isLeaveCellEvent carry
''' keyboard and click context between grid events. isAllClose, ParentClosing, ParentF12Flag,
''' MyF12Flag and IsCancel coordinate closing this form with closing its parent and with closing
''' every form at once.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Public Class frmHtsTekiyogakumeisaiInput
    Inherits FormBase

#Region " 定数・列挙 "
    ''' <summary>
    ''' 適用額明細部品追加項目列インデックス
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum MeisaiColumnIndex
        ''' <summary>
        ''' The column values are paired with a sub-row index inside MPosition.
        ''' SochihoNameTekiyojoko, KubunNumber and Tekiyogaku are columns 0 to 2 on sub-row 0 of a
        ''' record.
        ''' </summary>
        SochihoNameTekiyojoko = 0
        KubunNumber = 1
        Tekiyogaku = 2
        ''' <summary>
        ''' BeppyoName and BeppyoNumberKobanName reuse the values 0 and 2 because they are only ever
        ''' used with sub-row 1. A column value on its own therefore does not identify a cell.
        ''' </summary>
        BeppyoName = 0
        BeppyoNumberKobanName = 2
    End Enum

    '[初期設定値]の定数
    Private Const DefaultDisplayCount As Integer = 50

    '提出区分の定数
    Private Const TeishutsuKbnInit As String = "0"
    ''' <summary>
    ''' Stored value of 提出区分. SetData checks optTeishutsuKbn0 for "0" and optTeishutsuKbn1 for "1",
    ''' and leaves both radio buttons as they are for any other value. GetData writes nothing back
    ''' when neither button is checked.
    ''' </summary>
    Private Const TeishutsuKbnReturn As String = "1"

    ''' <summary>
    ''' Declared WithEvents so that CallParentForm_Closing runs when the opening form closes. Load
    ''' assigns it and Closing sets it to Nothing once the close goes ahead.
    ''' </summary>
    Private WithEvents callParentForm As Framework.UI.FormBase
    ''' <summary>
    ''' Function bar of the opening form. It is assigned only when the form is opened through a
    ''' holder, and its SF12 makes this form close together with every other form.
    ''' </summary>
    Private WithEvents parentFunction As Framework.UI.JalnorexFunctionControl

    ''' <summary>
    ''' Lock state used only on the standalone path. Load registers an L3 lock with exclusionParam.
    ''' Closing saves only when exclusionResult.CheckResult is True, then checks the lock again and
    ''' calls ExclusionRelease when that check fails.
    ''' </summary>
    Private exclusionController As New ExclusionController
    Private exclusionResult As New ExclusionResultData
    Private exclusionParam As New ExclusionResultData.ExclusionParameters
#End Region

#Region " 変数 "
    ''' <summary>
    ''' フラグ
    ''' データの書込時にフラグを立てることにより置き換えタイミングに関わらず
    ''' データ設定を防ぐ
    ''' </summary>
    ''' <remarks></remarks>
    Private isSettingData As Boolean = False

    ''' <summary>
    ''' 業種案内
    ''' </summary>
    ''' <remarks></remarks>
    Private frmHtsTekiyogakuGyoshuGuide As New frmHtsTekiyogakuGyoshuGuide

    ''' <summary>
    ''' 申告書入力データ用
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShinkokushoData As New HtsShinkokushoInputData

    ''' <summary>
    ''' 明細の最大ID
    ''' </summary>
    ''' <remarks></remarks>
    Private m_MaxMeisaiID As Integer = 0

    ''' <summary>
    ''' Shift+Tabキー押下を別のキーと確実に区別したいため、制御用のBoolean型変数を利用
    ''' </summary>
    ''' <remarks></remarks>
    Private isShiftTabKey As Boolean = False

    ''' <summary>
    ''' 連続してLeaveCellが発生した場合にCellClickを制御する為の変数です(11.4.0追加)
    ''' </summary>
    ''' <remarks></remarks>
    Private isLeaveCellEvent As Boolean = False

    ''' <summary>
    ''' [全終了] 一括クローズ判定
    ''' </summary>
    ''' <remarks></remarks>
    Private isAllClose As Boolean = False

    ''' <summary>
    ''' [F12/Closingイベント] 呼び元FormクローズのF12実行判定
    ''' </summary>
    ''' <remarks></remarks>
    Private ParentClosing As Boolean = False

    ''' <summary>
    ''' [Closingイベント] 呼び元(親)FormのF12キー押下判定
    ''' </summary>
    ''' <remarks></remarks>
    Private ParentF12Flag As Boolean = False

    ''' <summary>
    ''' [Closingイベント] 自FormのF12キー押下判定
    ''' </summary>
    ''' <remarks></remarks>
    Private MyF12Flag As Boolean = False

    ''' <summary>
    ''' [Closingイベント] 保存確認でCancelした場合の判定
    ''' </summary>
    ''' <remarks></remarks>
    Private IsCancel As Boolean = False

#End Region

#Region " プロパティ "
    ''' <summary>
    ''' 申告書入力データ取得、設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return m_ShinkokushoData
        End Get
        Set(ByVal value As HtsShinkokushoInputData)
            m_ShinkokushoData = value
        End Set
    End Property

    ''' <summary>
    ''' 適用額明細（共通）データ取得、設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TekiyogakuMeisaiKyotsuData() As HtsTekiyogakuMeisaiKyotsuData
        Get
            Return m_ShinkokushoData.HtsTekiyogakuMeisaiKyotsuData
        End Get
        Set(ByVal value As HtsTekiyogakuMeisaiKyotsuData)
            ' Replaces the table held by the current input data object.
            ' GetDataTekiyogakuMeisaiMeisai and F9 swap in a rebuilt or backed-up table through
            ' this member.
            m_ShinkokushoData.HtsTekiyogakuMeisaiKyotsuData = value
        End Set
    End Property

    ''' <summary>
    ''' 適用額明細データ取得、設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TekiyogakuMeisaiMeisaiData() As HtsTekiyogakuMeisaiMeisaiData
        Get
            Return m_ShinkokushoData.HtsTekiyogakuMeisaiMeisaiData
        End Get
        Set(ByVal value As HtsTekiyogakuMeisaiMeisaiData)
            m_ShinkokushoData.HtsTekiyogakuMeisaiMeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' MaxMeisaiIDプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property MaxMeisaiID() As Integer
        Get
            Return m_MaxMeisaiID
        End Get
        Set(ByVal value As Integer)
            m_MaxMeisaiID = value
        End Set
    End Property

#End Region

#Region " フォームイベント "
    ''' <summary>
    ''' ProcessDialogKey
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Only Shift+Tab and Shift+Enter pressed on btnAffirmation are handled here; every other
        ' key and control goes to the base class. Focus is sent back into the grid by searching
        ' backward from the Tekiyogaku cell of the last record.
        Try
            Dim lastMPos As New MPosition(dgdTekiyogakumeisai.MaxMRows - 1, 2, 0)
            Dim topLeft As MPosition = dgdTekiyogakumeisai.TopLeft
            Dim bottomRight As MPosition = dgdTekiyogakumeisai.BottomRight

            If Me.ActiveControl Is btnAffirmation Then
                If keyData = (Keys.Tab Or Keys.Shift) _
                    OrElse keyData = (Keys.Enter Or Keys.Shift) Then
                    Dim targetMPos As MPosition
                    ' 最終列、最終行セルに戻る
                    If keyData = (Keys.Tab Or Keys.Shift) Then
                        ' Shift+Tab passes isResultCellFocus True, so the first 区分番号 or 適用額 cell
                        ' on sub-row 0 is accepted even when it is a calculated cell. Shift+Enter
                        ' only stops on cells that are not result cells or that hold zero.
                        targetMPos = GetNextFocusPosition(lastMPos, False, True)
                    ElseIf keyData = (Keys.Enter Or Keys.Shift) Then
                        targetMPos = GetNextFocusPosition(lastMPos, False, False)
                    End If
                    ' Enterキーの場合は次の移動するセル位置求めている処理があるので、同じように求め移動する
                    If Not targetMPos.Equals(New MPosition(-1, -1, -1)) Then
                        ' Same three scroll cases as LeaveCell and SetFocusGuideNoNextControl.
                        ' Example: TopLeft (10, row 0), BottomRight MRow 15, target MRow 18 gives
                        ' a new top MRow of 10 + (18 - 15) + 0 = 13. With TopLeft on sub-row 1 the
                        ' result is 14, because a record shown only in part needs one more record
                        ' of scroll.
                        If topLeft.Row = 0 _
                            AndAlso topLeft.MRow <= targetMPos.MRow And targetMPos.MRow <= bottomRight.MRow Then
                            ' スクロール不要
                            dgdTekiyogakumeisai.TopLeft = topLeft
                        ElseIf 0 < topLeft.Row _
                            AndAlso topLeft.MRow <= targetMPos.MRow And targetMPos.MRow <= bottomRight.MRow Then
                            ' スクロール位置調整（1行分）
                            dgdTekiyogakumeisai.TopLeft = New MPosition(topLeft.MRow + 1, 0, 0)
                        ElseIf bottomRight.MRow < targetMPos.MRow Then
                            ' スクロール位置調整（複数行分）
                            dgdTekiyogakumeisai.TopLeft = New MPosition(topLeft.MRow + (targetMPos.MRow - bottomRight.MRow) + topLeft.Row, 0, 0)
                        End If
                        dgdTekiyogakumeisai.ActivePosition = targetMPos
                        dgdTekiyogakumeisai.Focus()
                    Else
                        ' No stoppable cell exists in the sheet, so focus goes to the control
                        ' before the grid in tab order.
                        Me.SelectNextControl(dgdTekiyogakumeisai, False, True, True, True)
                    End If
                    ' The key is consumed, so the base class does not move focus a second time.
                    Return True
                Else
                    Return MyBase.ProcessDialogKey(keyData)
                End If
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    ''' <summary>
    ''' 子画面クローズ時の処理
    ''' </summary>
    ''' <param name="ChildFormName"></param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal ChildFormName As String)

        '業種案内[ESC]処理
        If ChildFormName.Equals("frmHtsTekiyogakuGyoshuGuide") Then
            '業種案内を開いた時フォーカスがシートだった場合
            If Me.ActiveControl Is dgdTekiyogakumeisai Then
                ' ESCで業種案内を閉じた場合
                ' 先頭から該当するセル座標を求め、フォーカス移動
                Dim targetMPos As MPosition = Me.GetNextFocusPosition(New MPosition(0, 0, 0), True)
                ' After the industry guide closes with ESC while the grid is active, focus is
                ' placed on the first stoppable cell counted from the first record. When every
                ' cell is skipped, focus moves to the next control.
                If Not targetMPos.Equals(New MPosition(-1, -1, -1)) Then
                    dgdTekiyogakumeisai.ActivePosition = targetMPos
                Else
                    Me.SelectNextControl(dgdTekiyogakumeisai, True, True, True, True)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Form_Load
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub frmHtsTekiyogakumeisaiInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '共通Gateway用意
            Dim bl As New HtsTekiyogakumeisaiInputBusinessLogicGW
            ' No DataHolder means the form was opened on its own, for example from a menu. It then
            ' finds its parent, locks the client's data and loads that data itself. A holder means
            ' the opening form supplies both the parent and the data.
            If DataHolder Is Nothing Then
                '起動元が親画面
                ' 親Formを探し出し、保持する
                callParentForm = FormController.Instance.FindParentForm(Me)
                If callParentForm Is Nothing Then
                    '自画面から親画面をたどってたわけではない場合（メインメニューから開かれた場合等）
                    callParentForm = CType(Me.Owner, Framework.UI.FormBase)
                End If

                'ロックパラメータの設定
                exclusionParam.ExclusionGuid = Guid.NewGuid.ToString
                exclusionParam.JimushoID = UserContext.JimushoID
                exclusionParam.UserID = UserContext.User.UserID
                exclusionParam.NaibuID = UserContext.Komonsaki.NaibuID
                exclusionParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
                exclusionParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
                exclusionParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
                exclusionParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
                exclusionParam.SubSystemID = UserContext.SubSystemID
                exclusionParam.DetailesFuncID = "HtsF"

                '排他処理をおこない、ロックを掛ける
                exclusionResult = exclusionController.ExclusionRegister(UserContext, exclusionParam, ExclusionResultData.ExclusionLevel.L3, False)
                ' Another user or screen holds the lock. A message is shown and the form closes
                ' before any data is loaded or any control is filled.
                If exclusionResult.CheckResult = False Then
                    'ロック失敗
                    UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                    Me.CloseMe()
                    Exit Sub
                End If

                'データの取得
                ShinkokushoInputData = bl.GetData(UserContext)
            Else
                'データ保持クラスを呼び出し元で作成している場合
                Dim holder As HtsTekiyogakumeisaiInputHolder = CType(DataHolder, HtsTekiyogakumeisaiInputHolder)
                'データ保持クラス内の値から、各種情報を取得
                callParentForm = holder.ParentForm
                ' On the holder path the data object comes from the holder, and no lock is
                ' registered, so exclusionResult keeps its initial instance.
                ShinkokushoInputData = holder.ShinkokushoInputData

                ' 親画面のファンクションを保持
                parentFunction = CType(UIUtil.FindControl(holder.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

                'フォーム位置の設定
                Me.Location = New System.Drawing.Point(callParentForm.Left + (callParentForm.Width - Me.Width) \ 2, callParentForm.Top + (callParentForm.Height - Me.Height) \ 2)
            End If

            ' 全項目、計算を行う
            Me.HtsAllCalc()

            'ヘッダーロード
            uclHtsHeader.Load_control(UserContext.JimushoID, UserContext.User.UserID, UserContext.User.Password, Me.UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

            '明細ロード
            dgdTekiyogakumeisai.Controller.IsFocusMoveOnEnter = False
            ' Enter does not leave the grid by itself, and Tab moves between cells instead of
            ' between controls. KeyDown and LeaveCell then decide where focus goes at the sheet's
            ' edges.
            dgdTekiyogakumeisai.Controller.IsCellMoveOnTab = True
            dgdTekiyogakumeisai.Controller.IsMoveOnTab = False
            dgdTekiyogakumeisai.Controller.InitCell()

            ' True pads the data to DefaultDisplayCount rows, sets MaxMRows from it and writes the
            ' row-header numbers.
            Me.SetData(True)

            '-----案内----------------------------------------------------------------------------
            lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize(), lblKoteiGuide.Font.Style)
            Dim gw2 As New HtsFixGuideLogicGW
            Dim data As HtsFixGuideData = gw2.GetGuideData(UserContext, Me.Name)
            lblKoteiGuide.Text = data.GetGuideinfo(Me.Name)
            '--------------------------------------------------------------------------------------

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Form_Closing
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub frmHtsTekiyogakumeisaiInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim progressDialog As New JalnorexProgressDialog

        Try
            ' Runs before anything is saved. It asks only when some record has a non-zero 適用額 and
            ' no 業種番号 is displayed.
            If ExistNotZeroMeisai() = True AndAlso IsDBNull(txtGyoshuNumberDisplay.DBValue) Then
                '入力された計上、更新されていない業種が存在する場合
                If Me.WindowState = FormWindowState.Minimized Then
                    Me.WindowState = FormWindowState.Normal
                End If

                Me.BringToFront()

                Me.DialogResult = HtsCommon.ShowGetConfirmMessage(UserContext, "Hts_Con_GyoshuNumber")
                ' Yes cancels the close and puts focus on txtGyoshuNumber. IsCancel tells
                ' CallParentForm_Closing not to continue closing. Exit Try goes straight to
                ' Finally, where the cancelled branch only clears isAllClose.
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    IsCancel = True 'Cancel時True
                    e.Cancel = True
                    txtGyoshuNumber.Focus()
                    Exit Try
                Else
                    IsCancel = False
                End If
            End If

            progressDialog.Title = "処理中"
            progressDialog.Message = "ただ今、処理をおこなっています。　　　　" & _
                                     "しばらくお待ちください. . ."
            progressDialog.UseWaitMessage = True
            progressDialog.Show()

            '共通Gateway用意
            Dim bl As New HtsTekiyogakumeisaiInputBusinessLogicGW

            '適用額明細入力起動元による処理をおこなう
            If Not TypeOf callParentForm Is frmHtsShinkokushoInput Then
                '申告書入力画面以外から起動された場合
                If Not exclusionResult.CheckResult Then
                    'ロックしていない場合は保存しない
                    Exit Try
                End If

                'データセット
                GetData(True)

                '各種計算処理をおこなう
                Me.CalcControlHtsTekiyogakumeisai()

                '申告書入力データセット
                bl.SetData(UserContext, Me.ShinkokushoInputData)
                ' The lock is checked once more after saving. ExclusionRelease is called only when
                ' that check does not succeed.
                exclusionResult = exclusionController.ExclusionCheck(UserContext, exclusionParam, ExclusionResultData.ExclusionLevel.L3, False)
                If Not exclusionResult.CheckResult = True Then
                    exclusionController.ExclusionRelease(UserContext, exclusionParam, True)
                End If
            Else
                '申告書入力画面から起動された場合
                'データセット
                GetData(True)

                '各種計算処理をおこない
                Me.CalcControlHtsTekiyogakumeisai()

                '申告書入力画面へ、適用額明細入力画面からclose時のメソッドコール
                CType(callParentForm, frmHtsShinkokushoInput).ChildFormClosed(Me.Name)
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            '後始末
            ' プログレスバーを閉じる
            progressDialog.Dispose()

            ' References and data are released only when the close goes ahead. After a cancelled
            ' close the form stays usable with its current state.
            If e.Cancel = False Then
                ' 参照を破棄
                callParentForm = Nothing
                parentFunction = Nothing
                frmHtsTekiyogakuGyoshuGuide.Dispose()
                m_ShinkokushoData.Dispose()
                ' Marks MaxMeisaiID as no longer valid once the data object has been disposed.
                m_MaxMeisaiID = -1
                isShiftTabKey = False
                isLeaveCellEvent = False
                ' 全閉じを行う場合
                If isAllClose Then
                    ' FormControllerのAllClose()を呼び、すべてのFormを閉じる
                    FormController.Instance.AllClose()
                    ' フラグを初期化（念のため）
                    isAllClose = False
                End If
            Else
                isAllClose = False
            End If

            '---旧F12TmpF判定---
            If ParentClosing = False AndAlso _
                ParentF12Flag = False AndAlso _
                MyF12Flag = False Then
                IsCancel = False
            End If
        End Try
    End Sub

#End Region

#Region " 項目イベント "
    '------------------------------------------------
    '業種番号
    '------------------------------------------------
    ''' <summary>
    ''' txtGyoshuNumber_Enter
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtGyoshuNumber_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGyoshuNumber.Enter
        Try
            ' The industry guide opens as an appended child form each time the 業種番号 box gains
            ' focus. The holder links its display control and opener, and focus is put back on the
            ' text box so typing continues there.
            Dim target As New HtsTekiyogakuGyoshuGuideHolder

            'SF2 案内メニュー操作
            Me.EnabledFunction(SetFunctionControl.Guide)

            target.ParentForm = Me
            target.DisplayControl = txtGyoshuNumberDisplay
            target.OpenerControl = txtGyoshuNumber

            FormController.Instance.OpenAppend("frmHtsTekiyogakuGyoshuGuide", Me, target)
            txtGyoshuNumber.Select()
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' txtGyoshuNumber_Leave
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtGyoshuNumber_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGyoshuNumber.Leave
        Try
            'SF2 案内メニュー操作
            Me.DisabledFunction(SetFunctionControl.Guide)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' txtGyoshuNumber_KeyExit
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtGyoshuNumber_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtGyoshuNumber.KeyExit
        Try
            ' Enter and Shift+Enter both call the forward search into the grid; the two keys are
            ' not told apart here.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter Then
                '案内一覧を表示していない場合のEnter・Shift+Enterキー押下時
                SetFocusGuideNoNextControl()
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '------------------------------------------------
    '事業種目
    '------------------------------------------------
    ''' <summary>
    ''' txtJigyoShumoku_Enter
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtJigyoShumokuName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJigyoShumokuName.Enter
        Try
            'SF5 上書き切替
            Me.EnabledFunction(SetFunctionControl.Uwagaki)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' txtJigyoShumoku_Leave
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtJigyoShumokuName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJigyoShumokuName.Leave
        Try
            'SF5 上書き切替
            Me.DisabledFunction(SetFunctionControl.Uwagaki)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' txtJigyoShumoku_OverWriteCheckedChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJigyoShumokuName_OverWriteCheckedChanged() Handles txtJigyoShumokuName.OverWriteCheckedChanged
        ' When overwrite is switched off, the 事業種目 text is reset to the client master value from
        ' CmmKomonsakiInfo row 0, the same value SetData shows for a row that is not overwritten.
        Try
            '如何に関わらず、クリア時には共通の内容を表示しておく
            If txtJigyoShumokuName.IsOverWrite = False Then
                '削除時、直前のデータを復活
                HtsCommon.SetNValue(txtJigyoShumokuName, _
                                    ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku)
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '------------------------------------------------
    '明細
    '------------------------------------------------
    ''' <summary>
    ''' dgdTekiyogakumeisai_Enter
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub dgdTekiyogakumeisai_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdTekiyogakumeisai.Enter
        Try
            ' Runs once when focus enters the grid. F2, F6, SF6 and SF7 are always enabled.
            ' Insert, delete and copy are enabled only for rows whose TenkiKbn is False. F5 is
            ' enabled for columns 1 and 2 of other rows.
            Dim mPos As MPosition = dgdTekiyogakumeisai.ActivePosition
            Me.EnabledFunction(SetFunctionControl.SheetAll)
            If Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mPos.MRow).TenkiKbn = False Then
                '転記区分がFalse(集計行)の場合
                Me.EnabledFunction(SetFunctionControl.SheetShudo)
            Else
                Select Case mPos.Column
                    Case MeisaiColumnIndex.KubunNumber, MeisaiColumnIndex.Tekiyogaku
                        Me.EnabledFunction(SetFunctionControl.Uwagaki)
                End Select
            End If

            ' Sub-row 0 of 区分番号 or 適用額 edits in MultiCell mode; every other cell edits in
            ' SingleCell mode.
            If mPos.Column = MeisaiColumnIndex.KubunNumber OrElse mPos.Column = MeisaiColumnIndex.Tekiyogaku Then
                '編集方法
                If mPos.Row = 0 Then
                    dgdTekiyogakumeisai.EditType = EditType.MultiCell
                Else
                    dgdTekiyogakumeisai.EditType = EditType.SingleCell
                End If
            Else
                '編集方法
                dgdTekiyogakumeisai.EditType = EditType.SingleCell
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' dgdTekiyogakumeisai_Leave
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub dgdTekiyogakumeisai_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdTekiyogakumeisai.Leave
        Try
            Me.DisabledFunction(SetFunctionControl.Uwagaki)
            Me.DisabledFunction(SetFunctionControl.SheetAll)
            Me.DisabledFunction(SetFunctionControl.SheetShudo)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub dgdTekiyogakumeisai_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdTekiyogakumeisai.EnteredCell
        ' Runs on each cell entry. Unlike Enter it also disables keys, so the function bar follows
        ' the active cell. For TenkiKbn True rows F5 is offered only on sub-row 0 of columns 1 and
        ' 2.
        Try
            Dim mPos As MPosition = dgdTekiyogakumeisai.ActivePosition
            If Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mPos.MRow).TenkiKbn = False Then
                Me.EnabledFunction(SetFunctionControl.SheetShudo)
                Me.DisabledFunction(SetFunctionControl.Uwagaki)
            Else
                Me.DisabledFunction(SetFunctionControl.SheetShudo)

                If mPos.Row = 0 Then
                    Select Case mPos.Column
                        Case MeisaiColumnIndex.KubunNumber, MeisaiColumnIndex.Tekiyogaku
                            Me.EnabledFunction(SetFunctionControl.Uwagaki)
                        Case Else
                            Me.DisabledFunction(SetFunctionControl.Uwagaki)
                    End Select
                Else
                    Me.DisabledFunction(SetFunctionControl.Uwagaki)
                End If
            End If

            If mPos.Column = MeisaiColumnIndex.KubunNumber OrElse mPos.Column = MeisaiColumnIndex.Tekiyogaku Then
                '編集方法
                If mPos.Row = 0 Then
                    dgdTekiyogakumeisai.EditType = EditType.MultiCell
                Else
                    dgdTekiyogakumeisai.EditType = EditType.SingleCell
                End If
            Else
                '編集方法
                dgdTekiyogakumeisai.EditType = EditType.SingleCell
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' dgdTekiyogakumeisai_LeaveCell
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub dgdTekiyogakumeisai_LeaveCell(ByVal sender As Object, ByVal e As MLeaveCellEventArgs) Handles dgdTekiyogakumeisai.LeaveCell
        ' Only wrap moves are redirected: moving forward past the last column or backward before
        ' the first. Those go through GetNextFocusPosition; any other move keeps the grid's own
        ' target.
        Try
            Dim topLeft As MPosition = dgdTekiyogakumeisai.TopLeft
            Dim bottomRight As MPosition = dgdTekiyogakumeisai.BottomRight
            Dim Foward As Boolean

            Dim targetMPos As MPosition
            Select Case e.MoveStatus
                Case MoveStatus.HorizontalWrap
                    Foward = True
                    targetMPos = Me.GetNextFocusPosition(e.NewPosition, True)
                Case MoveStatus.HorizontalWrapReverse
                    Foward = False
                    ' isShiftTabKey is set by KeyDown only while its PrevCell call runs, so a
                    ' backward wrap caused by Shift+Tab may land on result cells.
                    targetMPos = Me.GetNextFocusPosition(e.NewPosition, False, Me.isShiftTabKey)
                Case Else
                    targetMPos = e.NewPosition
            End Select

            ' A real target replaces the grid's destination and scrolls it into view the same way
            ' ProcessDialogKey does.
            If Not targetMPos.Equals(New MPosition(-1, -1, -1)) Then
                e.NewPosition = targetMPos

                If e.MoveStatus = MoveStatus.HorizontalWrap _
                    OrElse e.MoveStatus = MoveStatus.HorizontalWrapReverse Then
                    If topLeft.Row = 0 _
                        AndAlso topLeft.MRow <= targetMPos.MRow And targetMPos.MRow <= bottomRight.MRow Then
                        ' スクロール不要
                        dgdTekiyogakumeisai.TopLeft = topLeft
                    ElseIf 0 < topLeft.Row _
                        AndAlso topLeft.MRow <= targetMPos.MRow And targetMPos.MRow <= bottomRight.MRow Then
                        ' スクロール位置調整（1行分）
                        dgdTekiyogakumeisai.TopLeft = New MPosition(topLeft.MRow + 1, 0, 0)
                    ElseIf bottomRight.MRow < targetMPos.MRow Then
                        ' スクロール位置調整（複数行分）
                        dgdTekiyogakumeisai.TopLeft = New MPosition(topLeft.MRow + (targetMPos.MRow - bottomRight.MRow) + topLeft.Row, 0, 0)
                    End If
                End If
            Else
                ' No stoppable cell remains in that direction, so the cell move is cancelled and
                ' focus leaves the grid forward or backward. Foward stays False for moves that are
                ' not wraps.
                e.Cancel = True
                Me.SelectNextControl(dgdTekiyogakumeisai, Foward, True, True, True)
            End If
            ' Lets the CellClick that follows a cell change skip its switch to MultiCell.
            Me.isLeaveCellEvent = True

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' dgdTekiyogakumeisai_KeyDown
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub dgdTekiyogakumeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdTekiyogakumeisai.KeyDown
        Try
            Dim activePos As MPosition = dgdTekiyogakumeisai.ActivePosition
            ' Ctrl+Enter and Ctrl+Tab leave e.Handled unset and are left to the grid.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                If e.Control = True Then
                    Exit Try
                ElseIf Not e.Shift Then
                    '--[明細最下行 かつ 金額列][業種番号列]Enter・Tab押下時--
                    If activePos.MRow = (dgdTekiyogakumeisai.MaxMRows - 1) Then
                        If (activePos.Column = MeisaiColumnIndex.Tekiyogaku AndAlso activePos.Row = 0) _
                        OrElse (activePos.Row = 1) Then
                            ' 金額列[2]の0行目、または1行目の場合は次のコントロールへフォーカス移動
                            Me.SelectNextControl(dgdTekiyogakumeisai, True, True, True, True)
                            e.Handled = True
                            Exit Try
                        End If
                    End If
                    ' NextCell raises LeaveCell, which skips result cells that already hold
                    ' values.
                    dgdTekiyogakumeisai.KeyAction(MKeyAction.NextCell)
                Else
                    '--Shift+Enter・Shift+Tab押下時--
                    If activePos.MRow = 0 _
                    AndAlso activePos.Column <= MeisaiColumnIndex.KubunNumber _
                    AndAlso activePos.Row = 0 Then
                        ' 明細の先頭行、措置法名称・業種番号列フォーカス時、前のコントロールに戻る
                        Me.SelectNextControl(dgdTekiyogakumeisai, False, True, True, True)
                    Else
                        ' 各種セルにフォーカス時、前のセル
                        If e.KeyCode = Keys.Tab Then
                            ' Only Shift+Tab sets the flag, so Shift+Enter moving backward still
                            ' skips calculated cells. It is cleared right after PrevCell returns.
                            Me.isShiftTabKey = True
                        End If
                        dgdTekiyogakumeisai.KeyAction(MKeyAction.PrevCell)
                        Me.isShiftTabKey = False
                    End If
                End If
                e.Handled = True
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' dgdTekiyogakumeisai_CellClick
    ''' </summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdTekiyogakumeisai_CellClick(ByVal sender As Object, ByVal e As MClickEventArgs) Handles dgdTekiyogakumeisai.CellClick
        Try
            ' A click on the cell that is already active switches SingleCell editing to MultiCell.
            ' The flag is cleared on every click, so only the first click after a LeaveCell is
            ' ignored.
            If Not isLeaveCellEvent Then
                If dgdTekiyogakumeisai.EditType = EditType.SingleCell Then
                    '単一セル編集の場合、複数セル編集へ切り替える
                    dgdTekiyogakumeisai.EditType = EditType.MultiCell
                End If
            End If
            isLeaveCellEvent = False
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' dgdTekiyogakumeisai_OverWriteCheckedChanged
    ''' </summary>
    ''' <param name="CellPosition">セル座標</param>
    ''' <remarks></remarks>
    Private Sub dgdTekiyogakumeisai_OverWriteCheckedChanged(ByVal CellPosition As MPosition) Handles dgdTekiyogakumeisai.OverWriteCheckedChanged
        Try
            ' Ignored while SetData is writing values. Otherwise the 別表 calculation is redone only
            ' when the cell is no longer marked write-only, which returns it to a calculated
            ' value.
            If Me.isSettingData = True Then Exit Try

            If dgdTekiyogakumeisai.Controller.IsCellWriteOnly(CellPosition) = False Then
                Me.CalcBeppyoHtsTekiyogakumeisai()
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " ボタン イベント "
    ''' <summary>
    ''' 確認ボタンクリック時の処理
    ''' </summary>
    ''' <param name="sender">引数の送り主を意味するObject型データ</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' Closing the form starts the Closing handler, which reads back, calculates and saves
            ' or hands the data to the parent.
            Me.Close()
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " ファンクション イベント "
    ''' <summary>
    ''' uclBaseFunction_F2KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try
            ' The guard reads F6Enabled; EnabledFunction(SheetAll) enables F2 and F6 together and
            ' DisabledFunction clears both. The guide dialog is used only while the grid has
            ' focus.
            If uclBaseFunction.F6Enabled = False OrElse Me.ActiveControl IsNot dgdTekiyogakumeisai Then Exit Sub

            Dim tekiyogakuGuide As New frmCmmTekiyogakuJokoGuide
            Dim tekiyogakuGuideData As CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow
            Dim meisaiData As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow

            Dim targMPos As MPosition = dgdTekiyogakumeisai.ActivePosition
            tekiyogakuGuide.CallFormKbn = frmCmmTekiyogakuJokoGuide.CallFormKind.HtsShinkokushoInputFrom
            tekiyogakuGuide.ShokyakuMethodKbn = frmCmmTekiyogakuJokoGuide.ShokyakuMethodKind.ColumnKubunNumber
            tekiyogakuGuide.CmmTekiyogakuJokoGuide = Me.ShinkokushoInputData.CmmTekiyogakuJokoGuideData
            ' On OK the selected clause's name, clause parts and 区分番号 are copied into the data row
            ' of the active record.
            If FormController.Instance.ShowDialog(tekiyogakuGuide, Me, Nothing) = Windows.Forms.DialogResult.OK Then
                tekiyogakuGuideData = tekiyogakuGuide.SelectTekiyogakuJokoGuide

                meisaiData = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow)
                meisaiData.NSochihoName = tekiyogakuGuideData.NSochihoName
                meisaiData.NTekiyojokoJoMae = tekiyogakuGuideData.NTekiyojokoJoMae
                meisaiData.NTekiyojokoJo = tekiyogakuGuideData.NTekiyojokoJo
                meisaiData.NTekiyojokoJoKo = tekiyogakuGuideData.NTekiyojokoJoKo
                meisaiData.NTekiyoJokoKo = tekiyogakuGuideData.NTekiyoJokoKo
                meisaiData.NTekiyoJokoKoGo = tekiyogakuGuideData.NTekiyoJokoKoGo
                meisaiData.NTekiyojokoGo = tekiyogakuGuideData.NTekiyojokoGo
                meisaiData.NTekiyojokoGoIko = tekiyogakuGuideData.NTekiyojokoGoIko
                meisaiData.NKubunNumber = tekiyogakuGuideData.NKubunNumber

                ' 別表 names and numbers come from the guide only for rows whose TenkiKbn is False.
                If meisaiData.TenkiKbn = False Then
                    meisaiData.NBeppyoName = tekiyogakuGuideData.NBeppyoName
                    meisaiData.NBeppyoNumber = tekiyogakuGuideData.NBeppyoNumber
                    meisaiData.NKobanName = tekiyogakuGuideData.NKoban
                End If

                ' Writes the cells directly from the updated row, because no SetData runs here.
                dgdTekiyogakumeisai.SetDBValue(New MPosition(targMPos.MRow, MeisaiColumnIndex.SochihoNameTekiyojoko, 0), CreateSochihoNameTekiyojokoString(meisaiData), False, False, "オーバーフローが発生しました。")
                If Not meisaiData.IsKubunNumberNull Then
                    dgdTekiyogakumeisai.SetDBValue(New MPosition(targMPos.MRow, MeisaiColumnIndex.KubunNumber, 0), NullReplace.NDec(meisaiData.NKubunNumber), False, False, "オーバーフローが発生しました。")
                Else
                    dgdTekiyogakumeisai.SetDBValue(New MPosition(targMPos.MRow, MeisaiColumnIndex.KubunNumber, 0), DBNull.Value, False, False, "オーバーフローが発生しました。")
                End If

                If meisaiData.TenkiKbn = False Then
                    dgdTekiyogakumeisai.SetDBValue(New MPosition(targMPos.MRow, MeisaiColumnIndex.BeppyoName, 1), meisaiData.BeppyoName, False, False, "オーバーフローが発生しました。")
                    ' Whether the combined 別表番号「項番」 text is shown depends on the guide row's
                    ' BeppyoNumber and Koban, but the text is built from the data row's values.
                    If tekiyogakuGuideData.BeppyoNumber.Equals(String.Empty) = False _
                            OrElse tekiyogakuGuideData.Koban.Equals(String.Empty) = False Then
                        dgdTekiyogakumeisai.SetDBValue(New MPosition(targMPos.MRow, MeisaiColumnIndex.BeppyoNumberKobanName, 1), String.Format("{0}「{1}」", meisaiData.BeppyoNumber, meisaiData.KobanName), False, False, "オーバーフローが発生しました。")
                    Else
                        dgdTekiyogakumeisai.SetDBValue(New MPosition(targMPos.MRow, MeisaiColumnIndex.BeppyoNumberKobanName, 1), DBNull.Value, False, False, "オーバーフローが発生しました。")
                    End If
                End If

                'プロパティ変更（計算処理実施前に実施）
                If dgdTekiyogakumeisai.Controller.IsResultCell(New MPosition(targMPos.MRow, 1, targMPos.Row)) Then
                    dgdTekiyogakumeisai.Controller.SetCellWriteOnly(New MPosition(targMPos.MRow, 1, targMPos.Row), True)
                End If

                'フォーカス変更
                dgdTekiyogakumeisai.ActivePosition = New MPosition(targMPos.MRow, MeisaiColumnIndex.Tekiyogaku, 0)
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_F5KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try
            If uclBaseFunction.F5Enabled = False Then Exit Sub

            ' F5 flips the overwrite state of whichever control is active: the 事業種目 box or the
            ' active grid cell.
            If Me.ActiveControl Is txtJigyoShumokuName Then
                txtJigyoShumokuName.IsOverWrite = Not txtJigyoShumokuName.IsOverWrite
            ElseIf Me.ActiveControl Is dgdTekiyogakumeisai Then
                Dim targMPos As MPosition = dgdTekiyogakumeisai.ActivePosition
                Dim IsWriteOnly As Boolean = dgdTekiyogakumeisai.Controller.IsCellWriteOnly(targMPos)

                dgdTekiyogakumeisai.Controller.SetCellWriteOnly(targMPos, Not IsWriteOnly)
            End If
        Catch ex As Exception
            ' ログ出力
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_F6KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            If uclBaseFunction.F6Enabled = False OrElse Me.ActiveControl IsNot dgdTekiyogakumeisai Then Exit Sub

            ' The steps before the row change are the same for F6, F7, F8 and SF8. Redraw is
            ' turned off, focus is moved to the button so the edited cell commits, and GetData
            ' copies the sheet into the data rows before the grid shape changes.
            dgdTekiyogakumeisai.Redraw = False

            ' フォーカスをセル座標のFFM以外に設定し、編集中セルの値を一度バインド元データへ反映
            btnAffirmation.Focus()

            ' 値のバックアップ
            Me.GetData()

            ' 行追加
            Dim newIndex As Integer = HtsCommon.AddFlexibleMRow(dgdTekiyogakumeisai)
            ' 連動項目等の関係にて、以下の処理が必要
            If Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1 < newIndex Then
                ' 追加FFM行に空データのバインド元データを追加
                Me.CreateNewHtsTekiyogakuMeisaiMeisaiRow(newIndex, Me.MaxMeisaiID + 1)

                ' 行追加前に、行追加するデータ行(on memory)Indexへ挿入FFMのカレント、以降Index行の行番号振直し処理
                Me.ReNumberingRowNumber(newIndex)
                ' 明細各行の結果セル/Writeプロパティの再設定
                Me.ReSetSheetResultCell()
            End If

            ' フォーカスを追加行へ変更（スクロールで+1設定）
            dgdTekiyogakumeisai.ActivePosition = New MPosition(newIndex, MeisaiColumnIndex.KubunNumber, 0)
            ' When the top visible record is shown only from its second sub-row, the view scrolls
            ' one record down so the new row is fully visible.
            If 0 < dgdTekiyogakumeisai.TopLeft.Row Then
                dgdTekiyogakumeisai.TopLeft = New MPosition(dgdTekiyogakumeisai.TopLeft.MRow + 1, 0, 0)
            End If

            dgdTekiyogakumeisai.Select()

            dgdTekiyogakumeisai.Redraw = True
            ' Ends any edit state the row operation left in the grid.
            dgdTekiyogakumeisai.KeyAction(MKeyAction.Cancel)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_F7KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            If uclBaseFunction.F7Enabled = False OrElse Me.ActiveControl IsNot dgdTekiyogakumeisai Then Exit Sub

            ' The last data index is captured before the insert. It shows whether the grid kept
            ' its record count, in which case the last record was pushed out, or grew by one.
            Dim beforeLastMeisaiDataIndex As Integer = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1
            Dim isRenumber As Boolean = False
            dgdTekiyogakumeisai.Redraw = False

            ' フォーカスをセル座標のFFM以外に設定し、編集中セルの値を一度バインド元データへ反映
            btnAffirmation.Focus()

            ' 値のバックアップ
            Me.GetData()

            ' 行挿入
            Dim insertIndex As Integer = HtsCommon.InsertFlexibleMRow(dgdTekiyogakumeisai)

            ' Example: 50 data rows, MaxMRows 50 and an insert at 10 leave MaxMRows at 50. Data
            ' row 49 is deleted, then a blank row is inserted at 10 and MeisaiIDs are shifted to
            ' match.
            If beforeLastMeisaiDataIndex = dgdTekiyogakumeisai.MaxMRows - 1 Then
                ' 追加FFM行>MRowsの場合、追加FFM行は削除行へ移されている
                Me.DeleteHtsTekiyogakuMeisaiMeisaiRow(beforeLastMeisaiDataIndex)
            Else
                ' 追加FFM行≦MRowsの場合、挿入後に追加FFM行は空行となっている
                isRenumber = True
            End If

            ' 空データのバインド元データを追加
            Me.CreateNewHtsTekiyogakuMeisaiMeisaiRow(insertIndex, Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(insertIndex).MeisaiID)

            If isRenumber Then
                ' バインド元データが追加行の場合、FFM挿入行以降の行番号振直し処理
                Me.ReNumberingRowNumber(insertIndex)
                ' 明細各行の結果セル/Writeプロパティの再設定
                Me.ReSetSheetResultCell()
            End If

            ' フォーカスを追加行へ変更（スクロールで+1設定）
            dgdTekiyogakumeisai.ActivePosition = New MPosition(insertIndex, MeisaiColumnIndex.KubunNumber, 0)
            If 0 < dgdTekiyogakumeisai.TopLeft.Row Then
                dgdTekiyogakumeisai.TopLeft = New MPosition(dgdTekiyogakumeisai.TopLeft.MRow + 1, 0, 0)
            End If

            dgdTekiyogakumeisai.Select()

            dgdTekiyogakumeisai.Redraw = True
            dgdTekiyogakumeisai.KeyAction(MKeyAction.Cancel)

        Catch ex As Exception
            ' ログ出力
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_F8KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            If uclBaseFunction.F8Enabled = False OrElse Me.ActiveControl IsNot dgdTekiyogakumeisai Then Exit Sub
            ' Needs the user's OK in a message box; Cancel leaves grid and data untouched.
            If ShowInfomationMessage("行を削除します。", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, False) _
                = DialogResult.Cancel Then Exit Sub

            dgdTekiyogakumeisai.Redraw = False

            ' フォーカスをセル座標のFFM以外に設定し、編集中セルの値を一度バインド元データへ反映
            btnAffirmation.Focus()

            ' 値のバックアップ
            Me.GetData()

            ' バインド元データの削除
            Me.DeleteHtsTekiyogakuMeisaiMeisaiRow(dgdTekiyogakumeisai.ActivePosition.MRow)

            ' 行削除
            Dim deleteIndex As Integer = HtsCommon.DeleteFlexibleMRow(dgdTekiyogakumeisai, DefaultDisplayCount)

            ' 削除後の行総数がデフォルトの行数を下回る場合、バインド元データを追加する
            If Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count < DefaultDisplayCount Then
                ' Tops the data back up to DefaultDisplayCount. Example: 50 rows less one deleted
                ' gives 49, so one blank row with ID MaxMeisaiID + 1 is appended at index 49.
                For index As Integer = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count To DefaultDisplayCount - 1
                    Me.CreateNewHtsTekiyogakuMeisaiMeisaiRow(index, Me.MaxMeisaiID + 1)
                Next
            End If

            ' フォーカス削除行以降の行番号振直し処理
            Me.ReNumberingRowNumber(deleteIndex)

            ' シートの各行の結果セル/Write/編集方法プロパティの再設定
            Me.ReSetSheetResultCell()

            ' フォーカスを削除行へ変更（スクロールで+1設定）
            dgdTekiyogakumeisai.ActivePosition = New MPosition(deleteIndex, MeisaiColumnIndex.KubunNumber, 0)
            If 0 < dgdTekiyogakumeisai.TopLeft.Row Then
                dgdTekiyogakumeisai.TopLeft = New MPosition(dgdTekiyogakumeisai.TopLeft.MRow + 1, 1, 0)
            End If

            ' The 別表 totals are recalculated after a delete. This runs GetData and SetData, so the
            ' sheet is also refreshed from the data.
            Me.CalcBeppyoHtsTekiyogakumeisai()

            dgdTekiyogakumeisai.Select()

            dgdTekiyogakumeisai.Redraw = True
        Catch ex As Exception
            ' ログ出力
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_F9KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            If uclBaseFunction.F9Enabled = False Then Exit Sub

            Dim Holder As New HtsReportDataHolderData
            Dim bl_r As New ReportController(Me.ParentForm)
            Dim oInfo As New OutputInfoCollection
            Dim tmpMaxMeisaiID As Integer

            ' The preview uses a copy with blank rows removed, and the screen then gets its padded
            ' rows back. The table copy and the saved MaxMeisaiID are restored after the DataSet
            ' is built, so GetData(True)'s removal and renumbering do not affect editing.
            tmpMaxMeisaiID = Me.MaxMeisaiID
            Me.GetData() 'バックアップ
            Dim bTekiyogakuMeisaiMeisaiData As HtsTekiyogakuMeisaiMeisaiData = CType(TekiyogakuMeisaiMeisaiData.Copy, HtsTekiyogakuMeisaiMeisaiData)
            Me.GetData(True) '0行削除

            Dim tmpDataSet As DataSet = HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)
            TekiyogakuMeisaiMeisaiData = bTekiyogakuMeisaiMeisaiData
            Me.MaxMeisaiID = tmpMaxMeisaiID

            ' Both flags go into the report holder together with the DataSet for the
            ' HtsTeikiyogakumeisaiEdit layout, shown as a preview only.
            Holder.HikaeYoshikiKbn = True
            Holder.ZeroMeisaiOutputKbn = True

            oInfo.add(UserContext, "HtsTeikiyogakumeisaiEdit", 1, ReportSyurui.Hts, tmpDataSet, Holder)

            'HTS_申告書入力
            bl_r.ReportStart(UserContext, OutputSyurui.PreviewOnly, PrintSyurui.Normal, False, oInfo, False, False)
        Catch ex As Exception
            ' ログ出力
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_F10KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            If uclBaseFunction.F10Enabled = False Then Exit Sub
            ' Moving focus to the confirm button commits any edited cell and leaves the grid,
            ' which also clears the grid's function keys through Leave.
            btnAffirmation.Focus()
        Catch ex As Exception
            ' ログ出力
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_F12KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If uclBaseFunction.F12Enabled = False Then Exit Sub

            '旧F12TmpF対応
            MyF12Flag = True
            Me.Close()

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            '旧F12TmpF対応
            MyF12Flag = False
            '旧SetCancel
            IsCancel = False
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_SF6KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If uclBaseFunction.SF6Enabled = False OrElse Me.ActiveControl IsNot dgdTekiyogakumeisai Then Exit Sub

            ' True and False choose the paging direction of the grid controller for SF6 and SF7.
            dgdTekiyogakumeisai.Controller.PageScroll(True)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_SF7KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If uclBaseFunction.SF7Enabled = False OrElse Me.ActiveControl IsNot dgdTekiyogakumeisai Then Exit Sub

            dgdTekiyogakumeisai.Controller.PageScroll(False)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_SF8KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF8KeyDown() Handles uclBaseFunction.SF8KeyDown
        Try
            If uclBaseFunction.SF8Enabled = False OrElse Me.ActiveControl IsNot dgdTekiyogakumeisai Then Exit Sub
            Dim targMPos As MPosition = dgdTekiyogakumeisai.ActivePosition

            '行複写
            dgdTekiyogakumeisai.Redraw = False

            ' フォーカスをセル座標のFFM以外に設定し、編集中セルの値を一度バインド元データへ反映
            btnAffirmation.Focus()

            ' 値のバックアップ
            Me.GetData()

            ' 行複写
            Dim newIndex As Integer = HtsCommon.CopyFlexibleMRow(dgdTekiyogakumeisai)

            ' -1 means no row was copied, so data and focus stay as they are. Otherwise missing
            ' data rows are created just as F6 does.
            If newIndex <> -1 Then
                ' 連動項目等の関係にて、以下の処理が必要
                If Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1 < newIndex Then
                    ' 追加FFM行に空データのバインド元データを追加
                    Me.CreateNewHtsTekiyogakuMeisaiMeisaiRow(newIndex, Me.MaxMeisaiID + 1)

                    ' 行追加前に、行追加するデータ行(on memory)Indexへ挿入FFMのカレント、以降Index行の行番号振直し処理
                    Me.ReNumberingRowNumber(newIndex)
                    ' 明細各行の結果セル/Writeプロパティの再設定
                    Me.ReSetSheetResultCell()
                End If

                '追加した行へ前の行の値を設定
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NSochihoName = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NSochihoName
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NTekiyojokoJoMae = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NTekiyojokoJoMae
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NTekiyojokoJo = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NTekiyojokoJo
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NTekiyojokoJoKo = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NTekiyojokoJoKo
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NTekiyoJokoKo = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NTekiyoJokoKo
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NTekiyoJokoKoGo = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NTekiyoJokoKoGo
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NTekiyojokoGo = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NTekiyojokoGo
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NTekiyojokoGoIko = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NTekiyojokoGoIko
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NBeppyoName = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NBeppyoName
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NBeppyoNumber = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NBeppyoNumber
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NKobanName = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NKobanName
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NKubunNumber = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NKubunNumber
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow).NTekiyogaku = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(targMPos.MRow - 1).NTekiyogaku

                ' フォーカスを追加行へ変更（スクロールで+1設定）
                dgdTekiyogakumeisai.ActivePosition = New MPosition(newIndex, MeisaiColumnIndex.KubunNumber, 0)
                If 0 < dgdTekiyogakumeisai.TopLeft.Row Then
                    dgdTekiyogakumeisai.TopLeft = New MPosition(dgdTekiyogakumeisai.TopLeft.MRow + 1, 1, 0)
                End If
            End If

            dgdTekiyogakumeisai.Select()
            dgdTekiyogakumeisai.Redraw = True
            dgdTekiyogakumeisai.KeyAction(MKeyAction.Cancel)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction_SF12KeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            If uclBaseFunction.SF12Enabled = False Then Exit Sub

            '旧F12TmpF対応
            MyF12Flag = True

            ' With frmHtsShinkokushoInput as parent, this form closes first with isAllClose set,
            ' so its Closing hands data back before everything closes. Otherwise every form is
            ' closed directly through FormController.
            If TypeOf callParentForm Is frmHtsShinkokushoInput Then
                isAllClose = True
                Me.Close()
            Else
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            ' ログ出力
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            '旧F12TmpF対応
            MyF12Flag = False
            '旧SetCancel
            IsCancel = False
        End Try
    End Sub

    ''' <summary>
    ''' 親フォームのF12処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub parentFunction_SF12KeyDown() Handles parentFunction.SF12KeyDown
        Try
            ' Reacts to SF12 on the parent's function bar. ParentF12Flag makes
            ' CallParentForm_Closing skip its own close logic while this form closes and then
            ' closes every form.
            If parentFunction Is Nothing OrElse parentFunction.SF12Enabled = False Then Exit Sub

            '旧F12TmpF対応
            ParentF12Flag = True
            isAllClose = True
            Me.Close()

        Catch ex As Exception
            ' ログ出力
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            '旧F12TmpF対応
            ParentF12Flag = False
            '旧SetCancel
            IsCancel = False
        End Try
    End Sub


#End Region

#Region " 処理 "

    ''' <summary>
    ''' 親フォームクローズイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CallParentForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles callParentForm.Closing
        Dim tmpFM As Framework.UI.FormBase = Nothing

        Try
            ' Runs whenever the opening form starts to close, unless that close comes from the
            ' parent's SF12. ParentClosing keeps IsCancel alive through this form's Closing, so a
            ' Yes to the 業種番号 prompt can be seen here after Me.Close() returns.
            If ParentF12Flag = False Then
                '親画面F12ではない場合
                ParentClosing = True
                ' The parent is captured first because this form's Closing sets callParentForm to
                ' Nothing when the close goes ahead.
                tmpFM = callParentForm
                '保存確認でCancelされていない場合
                If IsCancel = False Then
                    Me.Close()
                End If

                ' For a frmHtsShinkokushoInput parent, Close is called on it explicitly once this
                ' form has closed without being cancelled.
                If TypeOf tmpFM Is frmHtsShinkokushoInput AndAlso _
                       IsCancel = False Then
                    '親画面が申告入力の場合
                    tmpFM.Close()
                End If
            End If
        Catch ex As Exception
            ' ログ出力
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ParentClosing = False
            IsCancel = False
        End Try
    End Sub

    ''' <summary>
    ''' 状態管理用パターン・メソッド
    '''  データ設定
    ''' </summary>
    ''' <param name="isInitSetKbn">初期設定区分</param>
    ''' <remarks></remarks>
    Private Sub SetData(Optional ByVal isInitSetKbn As Boolean = False)
        'データ設定中である事を示す
        '-データ設定中はTextChangeイベントにより計算処理呼出を禁止するため
        isSettingData = True

        '各コントロールへのデータ反映
        SetDataTekiyogakuMeisaiKyotsu()
        ' Common fields are filled before the sheet. The whole call runs under isSettingData, so
        ' handlers raised by value changes do no read-back or recalculation.
        SetDataTekiyogakuMeisaiMeisai(isInitSetKbn)

        isSettingData = False
    End Sub

    ''' <summary>
    ''' データ設定（適用額明細（共通））
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataTekiyogakuMeisaiKyotsu()
        ' Expects the common table to have at least row 0; only that row is used.
        Dim kyotsuData As HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow = _
                Me.TekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0)

        '提出区分
        If kyotsuData.TeishutsuKbn.Equals(TeishutsuKbnInit) Then
            optTeishutsuKbn0.Checked = True
        ElseIf kyotsuData.TeishutsuKbn.Equals(TeishutsuKbnReturn) Then
            optTeishutsuKbn1.Checked = True
        End If

        ' 業種番号
        HtsCommon.SetNValue(txtGyoshuNumberDisplay, kyotsuData.NGyoshuNumber)

        ' 事業種目
        If kyotsuData.JigyoshumokuKbn = False Then
            ' 上書きされていない場合、共通のみを設定し、それ以外はクリア
            HtsCommon.SetNValue(txtJigyoShumokuName, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku)
        Else
            ' 上書きされている場合、DB格納値を設定
            HtsCommon.SetNValue(txtJigyoShumokuName, kyotsuData.NJigyoshumoku)
        End If
        ' Set after the text. Turning overwrite off raises OverWriteCheckedChanged, which writes
        ' the same master value again.
        txtJigyoShumokuName.IsOverWrite = kyotsuData.JigyoshumokuKbn

    End Sub

    ''' <summary>
    ''' データ設定（適用額明細）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataTekiyogakuMeisaiMeisai(Optional ByVal isInitSetKbn As Boolean = False)
        Dim meisaiData As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow

        ' Redraw is restored at the end only if this method turned it off. A caller such as F6
        ' that already turned it off keeps control of repainting.
        Dim oredorSavedKbn As Boolean = dgdTekiyogakumeisai.Redraw
        If oredorSavedKbn = True Then
            '再描画を抑止
            dgdTekiyogakumeisai.Redraw = False
        End If
        ' Validate処理、SimplifiedMultiCellMode解除＆MaxMRows初期化
        dgdTekiyogakumeisai.KeyAction(MKeyAction.Cancel)

        ' The initial load pads the data and sizes the grid from it. Example: 12 rows with a last
        ' MeisaiID of 12 get 38 blank rows with IDs 13 to 50, and MaxMRows becomes 50. With 50 or
        ' more rows nothing is added and MaxMRows equals the row count.
        If isInitSetKbn = True Then
            'シートへのデータ設定を初期設定区分Trueで行う場合
            ' データ内にある最後の明細ＩＤ
            If 0 < Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count Then
                ' Takes the last row's MeisaiID, not the largest one. Empty data keeps the current
                ' MaxMeisaiID, which is 0 on the first load.
                Me.MaxMeisaiID = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1).MeisaiID
            End If
            For index As Integer = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count To DefaultDisplayCount - 1
                Me.CreateNewHtsTekiyogakuMeisaiMeisaiRow(index, Me.MaxMeisaiID + 1)
            Next
            ' Rows初期化された行数分、再表示
            dgdTekiyogakumeisai.MaxMRows = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count
            ' Validate処理、SimplifiedMultiCellMode解除＆MaxMRows初期化
            dgdTekiyogakumeisai.Controller.InitCell()
            ' "Validate処理、SimplifiedMultiCellMode解除＆MaxMRows初期化"による値クリア分、再設定
            Me.ReNumberingRowNumber(0)
        End If

        'データクリア
        dgdTekiyogakumeisai.Clear()

        ' Indexes data rows by grid record, so the data must hold at least MaxMRows rows. The row
        ' operations and the padding keep that true.
        For mRowIndex As Integer = 0 To dgdTekiyogakumeisai.MaxMRows - 1
            meisaiData = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mRowIndex)

            ' 措置法名称・適用条項
            dgdTekiyogakumeisai.SetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.SochihoNameTekiyojoko, 0), CreateSochihoNameTekiyojokoString(meisaiData), False, False, "オーバーフローが発生しました。")

            ' 業種番号
            If Not meisaiData.IsKubunNumberNull Then
                dgdTekiyogakumeisai.SetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0), NullReplace.NDec(meisaiData.NKubunNumber), False, False, "オーバーフローが発生しました。")
            Else
                dgdTekiyogakumeisai.SetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0), DBNull.Value, False, False, "オーバーフローが発生しました。")
            End If

            ' 適用額
            dgdTekiyogakumeisai.SetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.Tekiyogaku, 0), meisaiData.NTekiyogaku, False, False, "オーバーフローが発生しました。")

            ' 別表名称
            dgdTekiyogakumeisai.SetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.BeppyoName, 1), meisaiData.BeppyoName, False, False, "オーバーフローが発生しました。")

            ' 別表番号＋項番名称
            If Not meisaiData.BeppyoNumber.Equals(String.Empty) OrElse _
                Not meisaiData.KobanName.Equals(String.Empty) Then
                dgdTekiyogakumeisai.SetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.BeppyoNumberKobanName, 1), String.Format("{0}「{1}」", meisaiData.BeppyoNumber, meisaiData.KobanName), False, False, "オーバーフローが発生しました。")
            Else
                dgdTekiyogakumeisai.SetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.BeppyoNumberKobanName, 1), DBNull.Value, False, False, "オーバーフローが発生しました。")
            End If

            ' Rows whose TenkiKbn is False hold plain input cells. Other rows get result cells,
            ' with their write-only state restored from KubunNumberKbn and TekiyogakuKbn.
            If meisaiData.TenkiKbn = False Then
                dgdTekiyogakumeisai.Controller.SetResultCell(New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0), False)
                dgdTekiyogakumeisai.Controller.SetResultCell(New MPosition(mRowIndex, MeisaiColumnIndex.Tekiyogaku, 0), False)
            Else
                dgdTekiyogakumeisai.Controller.SetResultCell(New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0), True)
                dgdTekiyogakumeisai.Controller.SetCellWriteOnly(New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0), meisaiData.KubunNumberKbn)
                dgdTekiyogakumeisai.Controller.SetResultCell(New MPosition(mRowIndex, MeisaiColumnIndex.Tekiyogaku, 0), True)
                dgdTekiyogakumeisai.Controller.SetCellWriteOnly(New MPosition(mRowIndex, MeisaiColumnIndex.Tekiyogaku, 0), meisaiData.TekiyogakuKbn)
            End If
        Next

        If Not oredorSavedKbn = dgdTekiyogakumeisai.Redraw Then
            '保存された値が変わっていた場合、再描画を許可
            dgdTekiyogakumeisai.Redraw = True
        End If
        ' Validate処理、SimplifiedMultiCellMode解除
        dgdTekiyogakumeisai.KeyAction(MKeyAction.Cancel)
    End Sub

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="isEmptyRowDeleteKbn">空行の削除を行う区分Boolean</param>
    ''' <remarks></remarks>
    Private Sub GetData(Optional ByVal isEmptyRowDeleteKbn As Boolean = False)
        ' During SetData the controls are only partly filled, so reading them back is skipped.
        If Me.isSettingData = True Then
            Exit Sub
        End If

        GetDataTekiyogakuMeisaiKyotsu()
        GetDataTekiyogakuMeisaiMeisai(isEmptyRowDeleteKbn)
    End Sub

    ''' <summary>
    ''' データ取得（適用額明細（共通））
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataTekiyogakuMeisaiKyotsu()
        Dim kyotsuData As HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow = _
                Me.TekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0)

        '提出区分
        If optTeishutsuKbn0.Checked = True Then
            ' Blank-row removal and MeisaiID renumbering happen in the detail part only; the
            ' common fields are always written back.
            kyotsuData.TeishutsuKbn = TeishutsuKbnInit
        ElseIf optTeishutsuKbn1.Checked = True Then
            kyotsuData.TeishutsuKbn = TeishutsuKbnReturn
        End If

        ' 業種番号
        kyotsuData.NGyoshuNumber = HtsCommon.GetNValue(txtGyoshuNumberDisplay)

        ' 事業種目
        kyotsuData.NJigyoshumoku = HtsCommon.GetNValue(txtJigyoShumokuName)
        kyotsuData.JigyoshumokuKbn = txtJigyoShumokuName.IsOverWrite

    End Sub

    ''' <summary>
    ''' データ取得（適用額明細）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataTekiyogakuMeisaiMeisai(Optional ByVal isEmptyRowDeleteKbn As Boolean = False)
        ' Validate処理、SimplifiedMultiCellMode解除
        dgdTekiyogakumeisai.KeyAction(MKeyAction.Cancel)

        Dim newMeisaiData As New HtsTekiyogakuMeisaiMeisaiData
        Dim meisaiData As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow
        Dim isRenumbered As Boolean = False

        For mRowIndex As Integer = 0 To dgdTekiyogakumeisai.MaxMRows - 1
            meisaiData = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mRowIndex)

            ' A zero or empty 区分番号 is stored as DBNull. Any other value is stored as the cell's
            ' display Text, not as its DBValue.
            If Not NullReplace.NDec(dgdTekiyogakumeisai.GetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0))) = 0 Then
                ' 業種番号
                meisaiData.KubunNumber = dgdTekiyogakumeisai.Item(New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0)).Text
            Else
                ' 業種番号
                meisaiData.NKubunNumber = DBNull.Value
            End If

            ' 適用額
            meisaiData.NTekiyogaku = dgdTekiyogakumeisai.GetDBValue(New MPosition(mRowIndex, MeisaiColumnIndex.Tekiyogaku, 0))

            ' A null TenkiKbn is treated as False. Such rows always store False write-only flags,
            ' which ReSetSheetResultCell later reads.
            If meisaiData.IsTenkiKbnNull Then
                meisaiData.TenkiKbn = False
            End If
            If meisaiData.TenkiKbn = False Then
                ' 集計行の場合
                meisaiData.KubunNumberKbn = False
                meisaiData.TekiyogakuKbn = False
            Else
                ' 計上行の場合
                meisaiData.KubunNumberKbn = dgdTekiyogakumeisai.Controller.IsCellWriteOnly(New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0))
                meisaiData.TekiyogakuKbn = dgdTekiyogakumeisai.Controller.IsCellWriteOnly(New MPosition(mRowIndex, MeisaiColumnIndex.Tekiyogaku, 0))
            End If
        Next

        If isEmptyRowDeleteKbn = True Then
            ' 空行の省き 対象のデータを更新する

            ' 空行の省き データ側
            For mRowIndex As Integer = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1 To 0 Step -1
                meisaiData = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mRowIndex)

                If Me.IsBlankMeisai(meisaiData) Then
                    ' A renumber is needed only when a blank row had a row after it at the moment
                    ' of removal. Trailing blanks removed from the end keep the remaining IDs and
                    ' leave MaxMeisaiID unchanged.
                    If isRenumbered = False AndAlso _
                            mRowIndex <> Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1 Then
                        isRenumbered = True
                    End If

                    Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.RemoveM_HtsTekiyogakuMeisaiMeisaiRow(meisaiData)
                End If
            Next

            If isRenumbered = True Then
                ' 明細IDの振直し
                Me.MaxMeisaiID = 0
                ' Rows are copied into a new table with IDs 1 to n in order, and MaxMeisaiID ends
                ' at n. Example: keeping three rows with IDs 1, 4 and 7 gives IDs 1, 2 and 3.
                For Each meisaiData In Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai
                    Dim newMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow = newMeisaiData.M_HtsTekiyogakuMeisaiMeisai.NewM_HtsTekiyogakuMeisaiMeisaiRow
                    newMeisai.ItemArray = meisaiData.ItemArray
                    newMeisai.MeisaiID = Me.MaxMeisaiID + 1
                    newMeisaiData.M_HtsTekiyogakuMeisaiMeisai.AddM_HtsTekiyogakuMeisaiMeisaiRow(newMeisai)
                    Me.MaxMeisaiID = newMeisai.MeisaiID
                Next
                ' The new table replaces the old one through the property, so the input data
                ' object now holds it.
                Me.TekiyogakuMeisaiMeisaiData = newMeisaiData
            End If
        End If
    End Sub

    ''' <summary>
    ''' 空行の省き処理（明細が空行かを確認する）
    ''' </summary>
    ''' <param name="rowTekiyogakuMeisaiMeisai">データ行</param>
    ''' <returns>Boolean 値</returns>
    ''' <remarks></remarks>
    Private Function IsBlankMeisai(ByVal rowTekiyogakuMeisaiMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow) As Boolean
        ' A row is blank only when every clause text, 別表 text and 区分番号 is empty, 適用額 is 0 and
        ' TenkiKbn is not True. Any one filled item keeps the row.
        If rowTekiyogakuMeisaiMeisai.SochihoName.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.TekiyojokoJoMae.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.TekiyojokoJo.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.TekiyojokoJoKo.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.TekiyoJokoKo.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.TekiyoJokoKoGo.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.TekiyojokoGo.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.TekiyojokoGoIko.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.BeppyoName.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.BeppyoNumber.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.KobanName.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.KubunNumber.Equals(String.Empty) = False Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.Tekiyogaku <> 0 Then
            Return False
        End If
        If rowTekiyogakuMeisaiMeisai.TenkiKbn = True Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 適用額明細データの新規行作成（タイトル・区分による計上行等の設定はしない）
    ''' </summary>
    ''' <param name="newIndex">作成する行挿入indexの指定</param>
    ''' <param name="meisaiID">作成する行の明細ID</param>
    ''' <remarks></remarks>
    Private Sub CreateNewHtsTekiyogakuMeisaiMeisaiRow(ByVal newIndex As Integer, ByVal meisaiID As Integer)
        ' Only JimushoID, NaibuID and MeisaiID are set. TenkiKbn and the other values are left
        ' unset.
        Dim newMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow = _
                Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.NewM_HtsTekiyogakuMeisaiMeisaiRow
        newMeisai.JimushoID = UserContext.JimushoID
        newMeisai.NaibuID = UserContext.Komonsaki.NaibuID
        newMeisai.MeisaiID = meisaiID

        ' An index past the end appends. Otherwise every row from newIndex on gets its MeisaiID
        ' raised by one before the new row takes that place. Example: IDs 1 to 5 and an insert at
        ' index 2 with ID 3 give 1, 2, 3, 4, 5, 6. MaxMeisaiID rises by one in both cases.
        If Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count < newIndex Then
            Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.AddM_HtsTekiyogakuMeisaiMeisaiRow(newMeisai)
        Else
            For upIndex As Integer = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1 To newIndex Step -1
                Dim upMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(upIndex)
                upMeisai.MeisaiID = upMeisai.MeisaiID + 1
            Next
            Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Rows.InsertAt(newMeisai, newIndex)
        End If

        Me.MaxMeisaiID = Me.MaxMeisaiID + 1
    End Sub

    ''' <summary>
    ''' 適用額明細データの行削除
    ''' </summary>
    ''' <param name="deleteIndex">削除する行のindexの指定</param>
    ''' <remarks></remarks>
    Private Sub DeleteHtsTekiyogakuMeisaiMeisaiRow(ByVal deleteIndex As Integer)
        Dim deleteMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow
        deleteMeisai = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(deleteIndex)

        ' The rows after the removed one move up and their MeisaiIDs drop by one. Example:
        ' removing index 1 from IDs 1, 2, 3, 4 gives 1, 2, 3. MaxMeisaiID falls by one.
        Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.RemoveM_HtsTekiyogakuMeisaiMeisaiRow(deleteMeisai)

        For upIndex As Integer = deleteIndex To Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1
            Dim upMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow = Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(upIndex)
            upMeisai.MeisaiID = upMeisai.MeisaiID - 1
        Next

        Me.MaxMeisaiID = Me.MaxMeisaiID - 1
    End Sub

    ''' <summary>
    ''' 指定indexから総数index利用への行番号の振直し
    ''' </summary>
    ''' <param name="reNumberIndex">振直し開始行のindex</param>
    ''' <remarks></remarks>
    Private Sub ReNumberingRowNumber(ByVal reNumberIndex As Integer)
        For rowNumIndex As Integer = reNumberIndex To dgdTekiyogakumeisai.MaxMRows - 1
            ' Captions are 1-based. Example: record index 0 shows "1" and index 9 shows "10".
            dgdTekiyogakumeisai.RowHeaders(rowNumIndex, 0, 0).Caption = (rowNumIndex + 1).ToString
        Next
    End Sub

    ''' <summary>
    ''' 適用金額明細文字列再作成処理
    ''' </summary>
    ''' <param name="rowTekiyogakuMeisaiMeisai">データ行</param>
    ''' <returns>String 値</returns>
    ''' <remarks></remarks>
    Private Function CreateSochihoNameTekiyojokoString(ByVal rowTekiyogakuMeisaiMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow) As String
        Dim tmpSochihoName, tmpTekiyojokoJoMae, tmpTekiyojokoGo, tmpTekiyojokoGoIko, _
            tmpTekiyojokoJo, tmpTekiyojokoJoKo, tmpTekiyoJokoKo, tmpTekiyoJokoKoGo As String
        Dim ret As String

        If rowTekiyogakuMeisaiMeisai IsNot Nothing Then
            tmpSochihoName = rowTekiyogakuMeisaiMeisai.SochihoName
            tmpTekiyojokoJoMae = rowTekiyogakuMeisaiMeisai.TekiyojokoJoMae
            tmpTekiyojokoJo = rowTekiyogakuMeisaiMeisai.TekiyojokoJo
            tmpTekiyojokoJoKo = rowTekiyogakuMeisaiMeisai.TekiyojokoJoKo
            tmpTekiyoJokoKo = rowTekiyogakuMeisaiMeisai.TekiyoJokoKo
            tmpTekiyoJokoKoGo = rowTekiyogakuMeisaiMeisai.TekiyoJokoKoGo
            tmpTekiyojokoGo = rowTekiyogakuMeisaiMeisai.TekiyojokoGo
            tmpTekiyojokoGoIko = rowTekiyogakuMeisaiMeisai.TekiyojokoGoIko
        End If

        ' Nothing is returned when no row is passed or when the name and all clause parts are
        ' empty, so the cell shows no text.
        If rowTekiyogakuMeisaiMeisai Is Nothing OrElse (tmpSochihoName.Equals(String.Empty) _
                                                        AndAlso tmpTekiyojokoJoMae.Equals(String.Empty) _
                                                        AndAlso tmpTekiyojokoJo.Equals(String.Empty) _
                                                        AndAlso tmpTekiyojokoJoKo.Equals(String.Empty) _
                                                        AndAlso tmpTekiyoJokoKo.Equals(String.Empty) _
                                                        AndAlso tmpTekiyoJokoKoGo.Equals(String.Empty) _
                                                        AndAlso tmpTekiyojokoGo.Equals(String.Empty) _
                                                        AndAlso tmpTekiyojokoGoIko.Equals(String.Empty)) Then
            '引数のデータ行がNothing、あるいは引数のデータ行中の[措置法名称]及び[適用条項，項，号，号以降の条名称]がすべて空だった場合
            Return Nothing
        End If

        ' The name goes on the first line and the clause on the second. Example: SochihoName "X",
        ' Jo "42", JoKo "の4" and the rest empty give "X" CRLF "第42条の4".
        ret = tmpSochihoName & vbCrLf

        ret = ret & tmpTekiyojokoJoMae & "第" & tmpTekiyojokoJo & "条" & tmpTekiyojokoJoKo
        ' 項 and 号 get their "第…項" and "第…号" wrapping only when their own number is present.
        ' Otherwise just the following text (KoGo or GoIko) is appended.
        If tmpTekiyoJokoKo.Equals(String.Empty) Then
            ret = ret & tmpTekiyoJokoKoGo
        Else
            ret = ret & "第" & tmpTekiyoJokoKo & "項" & tmpTekiyoJokoKoGo
        End If
        If tmpTekiyojokoGo.Equals(String.Empty) Then
            ret = ret & tmpTekiyojokoGoIko
        Else
            ret = ret & "第" & tmpTekiyojokoGo & "号" & tmpTekiyojokoGoIko
        End If

        Return ret
    End Function

    ''' <summary>
    ''' シートのIsResultCellプロパティの再設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReSetSheetResultCell()
        Dim kubunNumberMPos As MPosition
        Dim tekiyogakuMPos As MPosition

        ' Restores each record's result-cell and write-only state from the data flags after the
        ' rows have moved. Rows whose TenkiKbn is False become non-result cells, and GetData has
        ' stored False flags for them.
        For mRowIndex As Integer = 0 To dgdTekiyogakumeisai.MaxMRows - 1
            kubunNumberMPos = New MPosition(mRowIndex, MeisaiColumnIndex.KubunNumber, 0)
            tekiyogakuMPos = New MPosition(mRowIndex, MeisaiColumnIndex.Tekiyogaku, 0)

            dgdTekiyogakumeisai.Controller.SetResultCell(kubunNumberMPos, Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mRowIndex).TenkiKbn)
            dgdTekiyogakumeisai.Controller.SetCellWriteOnly(kubunNumberMPos, Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mRowIndex).KubunNumberKbn)
            dgdTekiyogakumeisai.Controller.SetResultCell(tekiyogakuMPos, Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mRowIndex).TenkiKbn)
            dgdTekiyogakumeisai.Controller.SetCellWriteOnly(tekiyogakuMPos, Me.TekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(mRowIndex).TekiyogakuKbn)
        Next
    End Sub

    ''' <summary>
    ''' フォーカス次セル取得処理
    ''' </summary>
    ''' <param name="startMPos">フォーカス移動開始座標</param>
    ''' <param name="isFoward">進む方向を設定(指定なし>この引数を設定）</param>
    ''' <returns>フォーカス移動先MPosition</returns>
    ''' <remarks></remarks>
    Private Function GetNextFocusPosition(ByVal startMPos As MPosition, ByVal isFoward As Boolean, Optional ByVal isResultCellFocus As Boolean = False) As MPosition
        ' Walks cell by cell from startMPos and returns the first stoppable cell. A cell can stop
        ' the walk only on sub-row 0 of 区分番号 or 適用額, and only if it is not a result cell or if its
        ' value is null or zero. The sentinel (-1,-1,-1) means the walk ran off the sheet.
        Dim targetMPos As MPosition = startMPos

        If isFoward = True Then
            While (dgdTekiyogakumeisai.MaxMRows - 1) >= targetMPos.MRow
                If targetMPos.Column = MeisaiColumnIndex.KubunNumber Or targetMPos.Column = MeisaiColumnIndex.Tekiyogaku Then
                    '0行目のみ、結果セル設定されていない、あるいは値が0の場合は停止
                    If targetMPos.Row = 0 Then
                        If dgdTekiyogakumeisai.Controller.IsResultCell(targetMPos) = False Then
                            Return targetMPos
                        Else
                            If NullReplace.NDec(dgdTekiyogakumeisai.GetDBValue(targetMPos)) = 0 Then
                                '金額0行目は値を見る
                                Return targetMPos
                            End If
                        End If
                    End If
                End If

                '以降は遷移
                If targetMPos.Column = MeisaiColumnIndex.SochihoNameTekiyojoko AndAlso targetMPos.Row = 0 Then
                    targetMPos = New MPosition(targetMPos.MRow, MeisaiColumnIndex.KubunNumber, 0)
                ElseIf targetMPos.Column = MeisaiColumnIndex.KubunNumber AndAlso targetMPos.Row = 0 Then
                    targetMPos = New MPosition(targetMPos.MRow, MeisaiColumnIndex.Tekiyogaku, 0)
                ElseIf (MeisaiColumnIndex.Tekiyogaku <= targetMPos.Column AndAlso targetMPos.Row = 0) OrElse targetMPos.Row = 1 Then
                    targetMPos = New MPosition(targetMPos.MRow + 1, MeisaiColumnIndex.KubunNumber, 0)
                End If
            End While
        Else
            While 0 <= targetMPos.MRow
                If targetMPos.Column = MeisaiColumnIndex.KubunNumber Or targetMPos.Column = MeisaiColumnIndex.Tekiyogaku Then
                    '0行目のみ、結果セル設定されていない、あるいは値が0の場合は停止
                    If targetMPos.Row = 0 Then
                        ' isResultCellFocus lets the backward walk stop on any sub-row 0 cell of
                        ' columns 1 and 2, whatever it holds.
                        If isResultCellFocus OrElse dgdTekiyogakumeisai.Controller.IsResultCell(targetMPos) = False Then
                            Return targetMPos
                        Else
                            If NullReplace.NDec(dgdTekiyogakumeisai.GetDBValue(targetMPos)) = 0 Then
                                '金額0行目は値を見る
                                Return targetMPos
                            End If
                        End If
                    End If
                End If

                '以降は遷移
                If targetMPos.Column <= MeisaiColumnIndex.KubunNumber AndAlso targetMPos.Row = 0 Then
                    targetMPos = New MPosition(targetMPos.MRow - 1, MeisaiColumnIndex.Tekiyogaku, 0)
                ElseIf MeisaiColumnIndex.Tekiyogaku = targetMPos.Column AndAlso targetMPos.Row = 0 Then
                    targetMPos = New MPosition(targetMPos.MRow, MeisaiColumnIndex.KubunNumber, 0)
                ElseIf targetMPos.Row = 1 Then
                    targetMPos = New MPosition(targetMPos.MRow, MeisaiColumnIndex.Tekiyogaku, 0)
                End If
            End While
        End If

        Return New MPosition(-1, -1, -1)
    End Function

    ''' <summary>
    ''' Function制御の機能区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SetFunctionControl As Integer
        Guide = 0   '案内前進・後退
        Uwagaki     '上書切替
        SheetAll    '行追加・前行・後行
        SheetShudo  '行挿入・削除・複写
    End Enum

    ''' <summary>
    ''' Shows the captions of one key group and enables its keys. DisabledFunction undoes the same
    ''' group by blanking the captions. Both do nothing while uclBaseFunction does not exist.
    ''' </summary>
    Private Sub EnabledFunction(ByVal targetControl As SetFunctionControl)
        If IsNothing(uclBaseFunction) Then Exit Sub

        Select Case targetControl
            Case SetFunctionControl.Guide
                '[案内:SF2]
                Me.uclBaseFunction.SF2KeyText = "案内前進"
                Me.uclBaseFunction.SF2Enabled = True
                Me.uclBaseFunction.SF3KeyText = "案内後退"
                Me.uclBaseFunction.SF3Enabled = True

            Case SetFunctionControl.Uwagaki
                '上書き
                Me.uclBaseFunction.F5KeyText = "上書切替"
                Me.uclBaseFunction.F5Enabled = True

            Case SetFunctionControl.SheetAll
                '全て
                Me.uclBaseFunction.F2KeyText = "租税条項"
                Me.uclBaseFunction.F2Enabled = True
                Me.uclBaseFunction.F6KeyText = "行追加"
                Me.uclBaseFunction.F6Enabled = True
                Me.uclBaseFunction.SF6KeyText = "明細前進"
                Me.uclBaseFunction.SF6Enabled = True
                Me.uclBaseFunction.SF7KeyText = "明細後退"
                Me.uclBaseFunction.SF7Enabled = True

            Case SetFunctionControl.SheetShudo
                '手動のみ
                Me.uclBaseFunction.F7KeyText = "行挿入"
                Me.uclBaseFunction.F7Enabled = True
                Me.uclBaseFunction.F8KeyText = "行削除"
                Me.uclBaseFunction.F8Enabled = True
                Me.uclBaseFunction.SF8KeyText = "行複写"
                Me.uclBaseFunction.SF8Enabled = True

        End Select
    End Sub

    Private Sub DisabledFunction(ByVal targetControl As SetFunctionControl)
        If IsNothing(uclBaseFunction) Then Exit Sub

        Select Case targetControl
            Case SetFunctionControl.Guide
                '[案内:SF2]
                Me.uclBaseFunction.SF2KeyText = ""
                Me.uclBaseFunction.SF2Enabled = False
                Me.uclBaseFunction.SF3KeyText = ""
                Me.uclBaseFunction.SF3Enabled = False

            Case SetFunctionControl.Uwagaki
                '上書き
                Me.uclBaseFunction.F5KeyText = ""
                Me.uclBaseFunction.F5Enabled = False

            Case SetFunctionControl.SheetAll
                '全て
                Me.uclBaseFunction.F2KeyText = ""
                Me.uclBaseFunction.F2Enabled = False
                Me.uclBaseFunction.F6KeyText = ""
                Me.uclBaseFunction.F6Enabled = False
                Me.uclBaseFunction.SF6KeyText = ""
                Me.uclBaseFunction.SF6Enabled = False
                Me.uclBaseFunction.SF7KeyText = ""
                Me.uclBaseFunction.SF7Enabled = False

            Case SetFunctionControl.SheetShudo
                '手動のみ
                Me.uclBaseFunction.F7KeyText = ""
                Me.uclBaseFunction.F7Enabled = False
                Me.uclBaseFunction.F8KeyText = ""
                Me.uclBaseFunction.F8Enabled = False
                Me.uclBaseFunction.SF8KeyText = ""
                Me.uclBaseFunction.SF8Enabled = False

        End Select
    End Sub

    ''' <summary>
    ''' 各種計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsTekiyogakumeisai()
        Dim bl As New HtsTekiyogakumeisaiCalcLogicGW
        Dim dset As New DataSet
        '計算サービスをコールする
        '別表計算対象以外の項目集計処理
        dset = bl.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        '計算した結果をバインディングデータに設定します
        HtsCommon.SetCalcData(dset, ShinkokushoInputData)

        dset.Dispose()
        dset = Nothing
        bl = Nothing
    End Sub

    ''' <summary>
    ''' 各種計算処理（別表）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsTekiyogakumeisai()
        Dim bl As New HtsTekiyogakumeisaiCalcLogicGW
        Dim dset As New DataSet

        '計算サービスをコールする
        '別表計算対象項目集計処理
        'データ取得
        GetData()
        dset = bl.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        '計算した結果をバインディングデータに設定します
        HtsCommon.SetCalcData(dset, ShinkokushoInputData)
        SetData()

        dset.Dispose()
        dset = Nothing
        bl = Nothing
    End Sub

    ''' <summary>
    ''' HTS全体で通常呼び出される全ての計算処理呼出
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HtsAllCalc()
        Dim bl As New HtsTekiyogakumeisaiCalcLogicGW
        Dim bl_AllCalc As New HtsAllCalcLogicGW
        Dim dset As DataSet

        ' The full return calculation runs first, and this screen's CalcControl then runs on its
        ' output before the result is merged into the bound data.
        dset = bl_AllCalc.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        dset = bl.CalcControl(UserContext, dset)
        '計算した結果をバインディングデータに設定します
        Call HtsCommon.SetCalcData(dset, ShinkokushoInputData)

        dset.Dispose()
        dset = Nothing
        bl = Nothing
        bl_AllCalc = Nothing
    End Sub

    ''' <summary>
    ''' True as soon as one record's 適用額 cell holds a non-null, non-zero value; it reads the grid,
    ''' not the data rows.
    ''' </summary>
    Private Function ExistNotZeroMeisai() As Boolean

        Dim ret As Boolean = False

        For index As Integer = 0 To dgdTekiyogakumeisai.MaxMRows - 1
            If IsDBNull(dgdTekiyogakumeisai.GetDBValue(New MPosition(index, MeisaiColumnIndex.Tekiyogaku, 0))) = False Then
                If NullReplace.NDec(dgdTekiyogakumeisai.GetDBValue(New MPosition(index, MeisaiColumnIndex.Tekiyogaku, 0))) <> 0 Then
                    ret = True
                    Exit For
                End If
            End If
        Next

        Return ret

    End Function

    ''' <summary>
    ''' focusを持てる項目があれば遷移
    '''  ない場合は次のコントロールへ遷移
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function SetFocusGuideNoNextControl() As Boolean
        Dim topLeft As MPosition
        Dim bottomRight As MPosition

        Dim ret As Boolean = False

        topLeft = dgdTekiyogakumeisai.TopLeft
        bottomRight = dgdTekiyogakumeisai.BottomRight

        ' The search starts at the first record's 区分番号, so the 措置法 column is never the target. The
        ' scroll cases match ProcessDialogKey, except that the new top-left column is 0.
        Dim targetMPos As MPosition = Me.GetNextFocusPosition(New MPosition(0, MeisaiColumnIndex.KubunNumber, 0), True)

        If Not targetMPos.Equals(New MPosition(-1, -1, -1)) Then
            If topLeft.Row = 0 _
                AndAlso topLeft.MRow <= targetMPos.MRow And targetMPos.MRow <= bottomRight.MRow Then
                '1行ならスクロールしない
                dgdTekiyogakumeisai.TopLeft = topLeft
            ElseIf 0 < topLeft.Row _
                AndAlso topLeft.MRow <= targetMPos.MRow And targetMPos.MRow <= bottomRight.MRow Then
                '1行で効く量ならスクロール前の左上行＋1でスクロール
                dgdTekiyogakumeisai.TopLeft = New MPosition(topLeft.MRow + 1, MeisaiColumnIndex.SochihoNameTekiyojoko, 0)
            ElseIf bottomRight.MRow < targetMPos.MRow Then
                '複数行の効く量を計算する
                dgdTekiyogakumeisai.TopLeft = New MPosition(topLeft.MRow + (targetMPos.MRow - bottomRight.MRow) + topLeft.Row, MeisaiColumnIndex.SochihoNameTekiyojoko, 0)
            End If

            ret = True

            'フォーカス移動先が現在のフォーカス位置の場合に強制的にフォーカスを一旦移動して、移動後に戻すことで常にフォーカスの再設定を行う
            If Me.ActiveControl Is dgdTekiyogakumeisai AndAlso dgdTekiyogakumeisai.ActivePosition = targetMPos Then
                btnAffirmation.Select()
            End If
            dgdTekiyogakumeisai.ActivePosition = targetMPos
            dgdTekiyogakumeisai.Select()
        Else
            ret = False
            ' No stoppable cell exists, so focus moves on past the grid and False is returned.
            Me.SelectNextControl(dgdTekiyogakumeisai, True, True, True, True)
        End If

        Return ret
    End Function

#End Region

End Class
