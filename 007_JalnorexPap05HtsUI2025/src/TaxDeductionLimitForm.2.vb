' Edits the HtsB06x12 schedule held inside the shared declaration input data, as one page of a
' tree form. Selecting the page sets up the function buttons, runs CalcHtsAllNoLimitCheck and then
' SetData. Leaving the page runs PageCheck, then PageSave (GetData followed by CalcControl), then
' resets the F9 key. It then restores the function buttons unless the F12 handler has set
' m_SF12KeyDown. A changed value in txtTokiHojinzeigaku triggers CalcBeppyo, and F8 saves the
' page, opens a dialog on the same input data and rebinds the controls afterwards.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

#Region "基本情報"
'ソース名称/ SCREEN_ID             : TaxDeductionLimitForm
'ソース名称/ SCREEN_NAME           : 特別試験研究費特定税額控除に関する計算書
#End Region
Partial Public Class frmHtsB06x12
    Inherits frmHtsTreePageBase

#Region "内部プロパティ"

    ''' <summary>
    ''' 申告書データ
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast throws if HtsData holds another type and yields Nothing when HtsData is
            ' Nothing, which is the case the IsNot Nothing checks below guard against.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' 別表データ
    ''' </summary>
    Private Property BeppyoData() As HtsB06x12Data
        Get
            ' Reads through ShinkokushoInputData, so this getter and the setter both fail when
            ' HtsData is Nothing.
            Return ShinkokushoInputData.HtsB06x12Data
        End Get
        Set(ByVal Value As HtsB06x12Data)
            ShinkokushoInputData.HtsB06x12Data = Value
        End Set
    End Property

#End Region

#Region "ページ処理関連"

    ''' <summary>
    ''' ページ更新処理
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        ' The method returns False whether saving succeeds or fails, and exceptions are shown to
        ' the user rather than passed to the caller.
        Try
            If ShinkokushoInputData IsNot Nothing Then
                Call GetData()

                ' GetData runs first so that CalcControl works on the values just taken from the
                ' controls.
                Call CalcControl()
            End If
            Return False
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' ページ内容チェック処理
    ''' </summary>
    Protected Overloads Overrides Function PageCheck() As Boolean
        Return MyBase.PageCheck()
    End Function

    ''' <summary>
    ''' ページの取消処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try

            ' When PageCheck returns True the method exits at once, skipping the save, the F9
            ' reset and the m_SF12KeyDown handling below.
            If PageCheck() Then
                Return True
            End If

            Call PageSave()

            SetF9KeyDisable()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
        ' The flag is set by the F12 handler. When it is set, cancellation is skipped once and the
        ' flag is cleared, so it affects only this one page leave.
        If m_SF12KeyDown = False Then
            Call CancellationFunctionButtonKabunushi()
        Else
            m_SF12KeyDown = False
        End If

        Return False

    End Function

    ''' <summary>
    ''' ページ選択処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try

            Call EstablishFunctionButtonKabunushi()

            If ShinkokushoInputData IsNot Nothing Then

                ' The recalculation runs before SetData so the controls display the recalculated
                ' values.
                Call CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                Call SetData()
            End If

            Call SetF9KeyEnable()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If Me.ActiveControl Is btnAffirmation Then
            If keyData = (Keys.Tab Or Keys.Shift) OrElse
               keyData = (Keys.Enter Or Keys.Shift) Then
                ' Shift+Tab or Shift+Enter on the confirm button jumps back to the last cell of
                ' shtMeisai2. For example, a sheet with 3 columns and 5 rows gets Position(2, 4).
                ' Returning True stops the default focus move.
                Me.shtMeisai2.ActivePosition = New Position(Me.shtMeisai2.Columns.Count - 1, Me.shtMeisai2.Rows.Count - 1)
                Me.shtMeisai2.Focus()
                Return True
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

#Region "イベント"

#Region "ロード"
    '初期処理
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '確認ボタンのShift-Tab対応除外
            btnAffirmation.MoveShiftEnter = False
            '明細２のシート設定
            shtMeisai2.Controller.IsFocusMoveOnEnter = False
            ' Tab moves between cells of the sheet, and the sheet-level move on Tab is turned off.
            shtMeisai2.Controller.IsCellMoveOnTab = True
            shtMeisai2.Controller.IsMoveOnTab = False
            shtMeisai2.Controller.InitCell()
            ' Every row takes the height of row 0, so the sheet must contain at least one row;
            ' otherwise Rows(0) throws and the error is shown.
            shtMeisai2.Rows.SetAllRowsHeight(shtMeisai2.Rows(0).Height)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "計算付数値エディタ"
    Private Sub CalcNumericEditor_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtTokiHojinzeigaku.Validated
        Try
            ' DirectCast fails with an exception if the sender is not a JalnorexNumericEditor.
            Dim temp As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            ' CalcBeppyo runs only when the value was edited. Clearing Modified afterwards means a
            ' later validation with no new edit does not recalculate.
            If CType(temp, GrapeCity.Win.Input.EditBase).Modified = True Then
                Call CalcBeppyo()

                CType(temp, GrapeCity.Win.Input.EditBase).Modified = False
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

#Region "ファンクションボタン押下処理"
    ''' <summary>
    ''' F8押下時に実行する処理
    ''' </summary>
    Private Sub MyF8KeyDown() Handles Me.F8KeyDown
        Try
            Dim form As New frmHtsSpecialKojo
            '更新処理
            Call PageSave()
            Dim holder As New HtsShinkokushoInputDataHolder()
            ' The dialog receives this page's input data through the holder, and SetData
            ' afterwards rebinds the controls to whatever that data holds once the dialog closes.
            holder.ShinkokushoInputData = ShinkokushoInputData
            FormController.Instance.ShowDialog(form, TreeBase, holder)
            'データとコントロール関連付け
            Call SetData()
        Catch ex As Exception
            ' Unlike the page handlers, errors here are wrapped in Pap05Exception and rethrown
            ' instead of being shown in a message box.
            Throw New Pap05Exception("F8押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12押下時に実行する処理
    ''' </summary>
    Private Sub MyF12KeyDown() Handles Me.F12KeyDown
        Try
            ' The flag is read and cleared in PageBeforeSelect.
            m_SF12KeyDown = True
        Catch ex As Exception
            Throw New Pap05Exception("F12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12押下時に実行する処理
    ''' </summary>
    Private Sub MySF12KeyDown() Handles Me.SF12KeyDown
        Try
            Call EstablishFunctionButtonKabunushi()
        Catch ex As Exception
            Throw New Pap05Exception("SF12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' F5押下時に実行する処理
    ''' </summary>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try
            If Me.ActiveControl Is txtTokiHojinzeigaku Then
                ' F5 toggles overwrite mode only while txtTokiHojinzeigaku has focus; on any other
                ' control the key does nothing here.
                txtTokiHojinzeigaku.IsOverWrite = Not txtTokiHojinzeigaku.IsOverWrite
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

#End Region
End Class
