' Shows and edits the foreign-subsidiary value-added row of the declaration data for the form type
' chosen in the combo box, copying values between that row and the form's text boxes. On load the
' combo is set up, and its change event picks the row index in nowJigyoYoshikiKbn.editRow and
' displays that row. PageAfterSelect recalculates and displays. Edits and validations trigger
' CalcBeppyoHtsC06x05x02x02. Leaving the page runs PageSave, which reads the controls back into
' the row and sends the data set through the calculation gateway. IsSettingData, isPageAfterSelect
' and isCboSelectedIndexChanged are shared flags that stop event handlers and GetData from
' reacting while controls are being filled.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x05x02x02
    Inherits frmHtsTreePageBase

#Region "変数"

#Region "共通申告書"
    ''' <summary>
    ''' Every read and write of the row in this form goes through this property, so PageAfterSelect
    ''' and PageSave test it for Nothing before using the data.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return Me.HtsData
        End Get
    End Property
#End Region

#Region "コントロール変数"
    ''' <summary>
    ''' 上書き区分チェック処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.07 新規作成
    ''' </history>
    Private Sub txtForeign_OverWriteCheckedChanged() Handles txtForeignJunShiharaiChinshakuGaku.OverWriteCheckedChanged, txtForeignJunShiharaiRishiGaku.OverWriteCheckedChanged, txtForeignHoshuKyuyoGaku.OverWriteCheckedChanged
        Try
            ' SetData sets the overwrite state of these boxes from the program, so those changes
            ' must not mark fields modified or start a recalculation.
            If Me.IsSettingData = True Then
                Return
            End If

            ' Only a switch back to the InputKbn state (stored as Kbn = False) recalculates;
            ' switching into overwrite does not. All three foreign boxes are marked Modified, not
            ' only the one switched, before the calculation runs.
            If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.InputKbn Then
                Me.txtForeignHoshuKyuyoGaku.Modified = True
                Me.txtForeignJunShiharaiRishiGaku.Modified = True
                Me.txtForeignJunShiharaiChinshakuGaku.Modified = True
                CalcBeppyoHtsC06x05x02x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#Region "フォームイベント"
    Private Sub frmHtsC06x05x02x02_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' -1 keeps the SelectedIndexChanged raised inside SetCboJigyoYoshikiKbn from calling
            ' GetData, which would otherwise write the still-empty controls into a row.
            nowJigyoYoshikiKbn.editRow = -1
            Me.SetCboJigyoYoshikiKbn()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 青色申告一般用・現金主義用選択用コンボボックス 変更後処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.03.31 新規作成
    ''' </history>
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        ' While this flag is set, SetDataC06x05x02x02 resets the overwrite state of the three
        ' foreign boxes, just as on page select.
        isCboSelectedIndexChanged = True
        ' The screen is saved into the previously selected row before editRow moves, so the order
        ' matters. This is skipped on the first selection (editRow -1) and while PageAfterSelect
        ' is running.
        If nowJigyoYoshikiKbn.editRow >= 0 AndAlso isPageAfterSelect = False Then
            Me.GetData()
        End If
        ' Example: switching from index 0 to 1 first writes the controls into row 0, then sets
        ' editRow to 1 and shows row 1.
        nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex
        Me.SetData(False)
        isCboSelectedIndexChanged = False
    End Sub

#End Region

#Region "EnterLeaveイベント"
    ''' <summary>
    ''' 外国子会社等 EnterLeaveイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.03.24 新規作成
    ''' </history>
    Private Sub txtTokiKojoGaku_Enter(sender As System.Object, e As System.EventArgs) Handles txtForeignJunShiharaiChinshakuGaku.Enter, txtForeignJunShiharaiRishiGaku.Enter, txtForeignHoshuKyuyoGaku.Enter
        ' F5 (overwrite toggle) is offered only while one of the three overwritable foreign boxes
        ' has focus; leaving the box withdraws it again.
        Me.EnabledFunction()
    End Sub
    Private Sub txtTokiKojoGaku_Leave(sender As System.Object, e As System.EventArgs) Handles txtForeignJunShiharaiChinshakuGaku.Leave, txtForeignJunShiharaiRishiGaku.Leave, txtForeignHoshuKyuyoGaku.Leave
        Me.DisabledFunction()
    End Sub
#End Region

#Region "チェックボックスイベント"
    Private Sub optForeignCalcMethodKbn_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optForeignCalcMethodKbnJugyo.CheckedChanged
        Try
            If IsSettingData = True Then
                Return
            End If

            ' A change of calculation method marks only the remuneration box modified before
            ' recalculating.
            Me.txtForeignHoshuKyuyoGaku.Modified = True
            CalcBeppyoHtsC06x05x02x02()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "フォーカス制御"
    ''' <summary>
    ''' F5キーで編集中の入力欄の上書き切替 処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成
    ''' </history>
    Private Sub frmHtsC06x05x02x02_F5KeyDown() Handles Me.F5KeyDown
        ' F5KeyDown can arrive when focus is outside the overwritable boxes; the F5Enabled flag
        ' set on Enter and cleared on Leave filters those cases.
        If UclBaseFunction.F5Enabled = False Then
            Exit Sub
        End If

        ' Select Case True runs the first branch whose box has focus and flips its IsOverWrite;
        ' when no listed box is focused nothing changes.
        Select Case True
            Case Me.txtForeignHoshuKyuyoGaku.Focused
                Me.txtForeignHoshuKyuyoGaku.IsOverWrite = Not Me.txtForeignHoshuKyuyoGaku.IsOverWrite
            Case Me.txtForeignJunShiharaiRishiGaku.Focused
                Me.txtForeignJunShiharaiRishiGaku.IsOverWrite = Not Me.txtForeignJunShiharaiRishiGaku.IsOverWrite
            Case Me.txtForeignJunShiharaiChinshakuGaku.Focused
                Me.txtForeignJunShiharaiChinshakuGaku.IsOverWrite = Not Me.txtForeignJunShiharaiChinshakuGaku.IsOverWrite
        End Select
    End Sub

    ''' <summary>
    ''' コントロールフォーカス時処理（上書き（青背景）切替用）
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成
    ''' </history>
    Private Sub EnabledFunction()
        ' Text shown on the function-key bar for F5 while it is enabled.
        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True
    End Sub

    ''' <summary>
    ''' コントロールフォーカス時処理（上書き（青背景）切替用）
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成
    ''' </history>
    Private Sub DisabledFunction()
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False
    End Sub

#End Region

#Region "オーバーライド"
    ''' <summary>
    ''' ページ読み込み前処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成
    ''' </history>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' While this is True, a combo change does not copy the controls back into the row.
            isPageAfterSelect = True
            ' Both the data set and this form's table must exist; otherwise nothing is displayed,
            ' but F9 is still enabled.
            If Not ShinkokushoInputData Is Nothing AndAlso _
               Not ShinkokushoInputData.HtsC06x05x02x02Data Is Nothing Then
                ' A full recalculation, without the limit check, runs before display so the shown
                ' computed values are current.
                CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                ' True makes SetDataC06x05x02x02 set the overwrite state of the three foreign
                ' boxes again from the stored Kbn flags.
                SetData(True)
            End If
            Me.SetF9KeyEnable()

            isPageAfterSelect = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ読み込み後処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成
    ''' </history>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' When PageCheck returns True, the method returns True at once, without saving or
            ' disabling F9.
            If Me.PageCheck = True Then
                Return True
            End If
            ' Stores the screen into the row and recalculates before the page is left.
            Me.PageSave()
            Me.SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function


    ''' <summary>
    ''' ページの保存処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.08 新規作成
    ''' </history>
    Protected Overrides Function PageSave() As Boolean
        Try
            ' With no data set there is nothing to store into, so the save is skipped.
            If Me.ShinkokushoInputData Is Nothing = False Then
                ' GetData must come first so that the gateway calculation sees the values the user
                ' has just entered.
                Me.GetData()
                Me.CalcControlHtsC06x05x02x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' Dataの表示
    ''' </summary>
    ''' <history>
    ''' 2015.01.02 新規作成 
    ''' </history>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        'Data設定中フラグON
        IsSettingData = True

        '外国子会社等の表示処理
        SetDataC06x05x02x02(isPageSelect)

        'Data設定中フラグOFF
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' C06x05x02x02 DataのUI表示
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成 
    ''' </history>
    Private Sub SetDataC06x05x02x02(ByVal isPageSelect As Boolean)
        '外国子会社データがある場合
        If 0 < ShinkokushoInputData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Count Then
            '行数分まわす
            For i As Integer = 0 To ShinkokushoInputData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Count - 1

                ' Values come from the row at nowJigyoYoshikiKbn.editRow, the combo's current
                ' index. When the table has no rows, the controls keep whatever they showed
                ' before.
                With ShinkokushoInputData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Item(nowJigyoYoshikiKbn.editRow)

                    '区分基本項目①・②
                    SetNValue(txtFukachiHoushuKyuyoGaku, .NFukakachiHoshuKyuyoGaku)
                    ' The Fukachi values, item ③, the current-year profit and loss, the percentage
                    ' values and the totals are display only. GetDataC06x05x02x02 never reads them
                    ' back; they come from calculation.
                    SetNValue(txtFukachiTannendoSonekiGaku, .NFukakachiTannendoSonekiGaku)
                    SetNValue(txtFukachiGaku, .NFukakachiGaku)
                    SetNValue(txtFukachiJunShiharaiRishiGaku, .NFukakachiJunShiharaiRishiGaku)
                    SetNValue(txtFukachiJunShiharaiChinshakuGaku, .NFukakachiJunShiharaiChinshakuGaku)
                    ' A calculation method of "0" selects the division option and its label. Any
                    ' other value selects the employee-count apportionment option. The
                    ' CheckedChanged this raises returns early because IsSettingData is set.
                    If .NForeignCalcMethodKbn.Equals("0") = True Then
                        Me.optForeignCalcMethodKbnKbn.Checked = True
                        Me.txtKbnAnbun.Text = "区分計算"
                    Else
                        Me.optForeignCalcMethodKbnJugyo.Checked = True
                        Me.txtKbnAnbun.Text = "従業者数あん分"
                    End If

                    '区分基本項目③
                    SetNValue(txtForeignFukakachiGaku, .NForeignFukakachiGaku)

                    '区分基本項目④
                    If .ForeignHoshuKyuyoGakuKbn = True OrElse .NForeignHoshuKyuyoGakuKbn Is Nothing Then
                        ' A Kbn of True (overwrite) or a null Kbn means not linked. A Kbn of False
                        ' means linked, which is the InputKbn state that GetDataC06x05x02x02 maps
                        ' back to False.
                        Me.IsRendoCheck = False
                    ElseIf .ForeignHoshuKyuyoGakuKbn = False Then
                        Me.IsRendoCheck = True
                    End If
                    If Me.IsRendoCheck = True Then
                        ' The box state is reset only on page select or combo change. A plain
                        ' redisplay keeps whatever overwrite state the user has set.
                        If isPageSelect = True OrElse isCboSelectedIndexChanged = True Then
                            SetResultStateKbn(txtForeignHoshuKyuyoGaku, True, False, False)
                        End If
                        ' The stored value is shown in both branches; only the box state differs.
                        SetNValue(txtForeignHoshuKyuyoGaku, .NForeignHoshuKyuyoGaku)
                    Else
                        If isPageSelect = True OrElse isCboSelectedIndexChanged = True Then
                            SetResultStateKbn(txtForeignHoshuKyuyoGaku, False, False, False)
                        End If
                        SetNValue(txtForeignHoshuKyuyoGaku, .NForeignHoshuKyuyoGaku)
                    End If

                    '区分基本項目⑤
                    If .ForeignJunShiharaiRishiGakuKbn = True OrElse .NForeignJunShiharaiRishiGakuKbn Is Nothing Then
                        ' Same rule as item ④, applied to the net interest paid.
                        Me.IsRendoCheck = False
                    ElseIf .ForeignJunShiharaiRishiGakuKbn = False Then
                        Me.IsRendoCheck = True
                    End If

                    If Me.IsRendoCheck = True Then
                        If isPageSelect = True OrElse isCboSelectedIndexChanged = True Then
                            SetResultStateKbn(txtForeignJunShiharaiRishiGaku, True, False, False)
                        End If
                        SetNValue(txtForeignJunShiharaiRishiGaku, .NForeignJunShiharaiRishiGaku)
                    Else
                        If isPageSelect = True OrElse isCboSelectedIndexChanged = True Then
                            SetResultStateKbn(txtForeignJunShiharaiRishiGaku, False, False, False)
                        End If
                        SetNValue(txtForeignJunShiharaiRishiGaku, .NForeignJunShiharaiRishiGaku)
                    End If

                    '区分基本項目⑥
                    If .ForeignJunShiharaiChinshakuGakuKbn = True OrElse .NForeignJunShiharaiChinshakuGakuKbn Is Nothing Then
                        ' Same rule as item ④, applied to the net rent paid.
                        Me.IsRendoCheck = False
                    ElseIf .ForeignJunShiharaiChinshakuGakuKbn = False Then
                        Me.IsRendoCheck = True
                    End If

                    If Me.IsRendoCheck = True Then
                        If isPageSelect = True OrElse isCboSelectedIndexChanged = True Then
                            SetResultStateKbn(txtForeignJunShiharaiChinshakuGaku, True, False, False)
                        End If
                        SetNValue(txtForeignJunShiharaiChinshakuGaku, .NForeignJunShiharaiChinshakuGaku)
                    Else
                        If isPageSelect = True OrElse isCboSelectedIndexChanged = True Then
                            SetResultStateKbn(txtForeignJunShiharaiChinshakuGaku, False, False, False)
                        End If
                        SetNValue(txtForeignJunShiharaiChinshakuGaku, .NForeignJunShiharaiChinshakuGaku)
                    End If

                    ' From here on the values are copied one to one with no state handling.
                    SetNValue(txtForeignKimatsuJugyosha, .NForeignKimatsuJugyosha)
                    SetNValue(txtForeignTannendoSonekiGaku, .NForeignTannendoSonekiGaku)
                    SetNValue(txtForeignKimatsuJugyoshaTotal, .NForeignKimatsuJugyoshaTotal)

                    SetNValue(txtHikazeiRingyoHoshuKyuyoGaku, .NHikazeiRingyoHoshuKyuyoGaku)
                    SetNValue(txtHikazeiRingyoJunShiharaiRishiGaku, .NHikazeiRingyoJunShiharaiRishiGaku)
                    SetNValue(txtHikazeiRingyoShiharaiChinshakuGaku, .NHikazeiRingyoJunShiharaiChinshakuGaku)
                    SetNValue(txtSanteiHoshuKyuyoGaku, .NSanteiHoshuKyuyoGaku)
                    SetNValue(txtSanteiJunShiharaiRishiGaku, .NSanteiJunShiharaiRishiGaku)
                    SetNValue(txtSanteiJunShiharaiChinshakuGaku, .NSanteiJunShiharaiChinshakuGaku)

                    SetNValue(txtSeisanShunyuGaku, .NSeisanShunyuGaku)
                    SetNValue(txtKazeiStandardKobutsuGaku, .NKazeiStandardKobutsuGaku)
                    '%計算したData
                    SetNValue(txtSanteiHoshuKyuyoPercentGaku, .NSanteiHoshuKyuyoPercentGaku)
                    ' Percentage amounts are results of the calculation and are not written back
                    ' by GetDataC06x05x02x02.
                    SetNValue(txtSanteiJunShiharaiRishiPercentGaku, .NSanteiJunShiharaiRishPercentiGaku)
                    SetNValue(txtSanteiJunShiharaiChinshakuPercentGaku, .NSanteiJunShiharaiChinshakuPercentGaku)

                    SetNValue(txtHikazeiKobutsuHoshuKyuyoGaku, .NHikazeiKobutsuHoshuKyuyoGaku)
                    SetNValue(txtHikazeiKobutsujunShiharaiRishiGaku, .NHikazeiKobutsuJunShiharaiRishiGaku)
                    SetNValue(txtHikazeiKobutsuJunShiharaiChinshakuGaku, .NHikazeiKobutsuJunShiharaiChinshakuGaku)

                    SetNValue(txtHikazeiNogyoHoshuKyuyoGaku, .NHikazeiNogyoHoshuKyuyoGaku)
                    SetNValue(txtHikazeiNogyoJunShiharaiRishiGaku, .NHikazeiNogyoJunShiharaiRishiGaku)
                    SetNValue(txtHikazeiNogyoJunShiharaiChinshakuGaku, .NHikazeiNogyoJunShiharaiChinshakuGaku)

                    SetNValue(txtHikazeiHoshuKyuyoTotal, .NHikazeiHoshuKyuyoTotal)
                    SetNValue(txtHikazeiJunShiharaiRishiTotal, .NHikazeiJunShiharaiRishiTotal)
                    SetNValue(txtHikazeiJunShiharaiChinshakuTotal, .NHikazeiJunShiharaiChinshakuTotal)

                    SetNValue(txtHoshuKyuyoGaku, .NHoshuKyuyoGaku)
                    SetNValue(txtJunShiharaiRishiGaku, .NJunShiharaiRishiGaku)
                    SetNValue(txtJunShiharaiChinshakuGaku, .NJunShiharaiChinshakuGaku)

                End With
            Next
        End If

    End Sub

    ''' <summary>
    ''' データの取得処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成
    ''' </history>
    Private Sub GetData()
        '　外国子会社のデータ取得処理はData設定中には行わない
        If IsSettingData = True Then
            ' Skipping the read while SetData is filling the controls keeps a half-filled screen
            ' from being stored into the row.
            Exit Sub
        End If
        GetDataC06x05x02x02()

    End Sub

    ''' <summary>
    ''' C06x05x02x02 Dataの取得処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成
    ''' </history>
    Private Sub GetDataC06x05x02x02()

        Dim drM_HtsC06x05x02x02 As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row = Nothing
        ' On an empty table a new row is created with its NJimushoID and NNaibuID set. Otherwise
        ' the row at editRow is updated in place.
        If 0 = ShinkokushoInputData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Count Then
            drM_HtsC06x05x02x02 = ShinkokushoInputData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row
            drM_HtsC06x05x02x02.NJimushoID = UserContext.JimushoID
            drM_HtsC06x05x02x02.NNaibuID = UserContext.Komonsaki.NaibuID
        Else
            drM_HtsC06x05x02x02 = ShinkokushoInputData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Item(nowJigyoYoshikiKbn.editRow)
        End If
        With drM_HtsC06x05x02x02
            ' Office and internal IDs are overwritten from the user context on every save, whether
            ' the row is new or existing.
            .JimushoID = UserContext.JimushoID
            .NaibuID = UserContext.Komonsaki.NaibuID
            ' InputKbn stores False and overwrite stores True. Any other text state leaves the
            ' stored flag unchanged. SetDataC06x05x02x02 reverses this mapping when it displays
            ' the row.
            If UIUtil.GetResultTextState(Me.txtForeignHoshuKyuyoGaku) = UIUtil.TextState.InputKbn Then
                .ForeignHoshuKyuyoGakuKbn = False
            ElseIf UIUtil.GetResultTextState(Me.txtForeignHoshuKyuyoGaku) = UIUtil.TextState.overwrite Then
                .ForeignHoshuKyuyoGakuKbn = True
            End If
            .NForeignHoshuKyuyoGaku = GetNValue(txtForeignHoshuKyuyoGaku)
            If UIUtil.GetResultTextState(Me.txtForeignJunShiharaiRishiGaku) = UIUtil.TextState.InputKbn Then
                .ForeignJunShiharaiRishiGakuKbn = False
            ElseIf UIUtil.GetResultTextState(Me.txtForeignJunShiharaiRishiGaku) = UIUtil.TextState.overwrite Then
                .ForeignJunShiharaiRishiGakuKbn = True
            End If
            .NForeignJunShiharaiRishiGaku = GetNValue(txtForeignJunShiharaiRishiGaku)
            If UIUtil.GetResultTextState(Me.txtForeignJunShiharaiChinshakuGaku) = UIUtil.TextState.InputKbn Then
                .ForeignJunShiharaiChinshakuGakuKbn = False
            ElseIf UIUtil.GetResultTextState(Me.txtForeignJunShiharaiChinshakuGaku) = UIUtil.TextState.overwrite Then
                .ForeignJunShiharaiChinshakuGakuKbn = True
            End If
            .NForeignJunShiharaiChinshakuGaku = GetNValue(txtForeignJunShiharaiChinshakuGaku)
            ' If neither option is checked, the stored method is left unchanged.
            If Me.optForeignCalcMethodKbnKbn.Checked = True Then
                .ForeignCalcMethodKbn = "0"
            ElseIf Me.optForeignCalcMethodKbnJugyo.Checked = True Then
                .ForeignCalcMethodKbn = "1"
            End If

            ' Only user-entered inputs are read back. The computed and total boxes shown by
            ' SetDataC06x05x02x02 are not.
            .NForeignKimatsuJugyosha = GetNValue(txtForeignKimatsuJugyosha)
            .NForeignKimatsuJugyoshaTotal = GetNValue(txtForeignKimatsuJugyoshaTotal)

            .NHikazeiRingyoHoshuKyuyoGaku = GetNValue(txtHikazeiRingyoHoshuKyuyoGaku)
            .NHikazeiRingyoJunShiharaiRishiGaku = GetNValue(txtHikazeiRingyoJunShiharaiRishiGaku)
            .NHikazeiRingyoJunShiharaiChinshakuGaku = GetNValue(txtHikazeiRingyoShiharaiChinshakuGaku)
            .NSanteiHoshuKyuyoGaku = GetNValue(txtSanteiHoshuKyuyoGaku)
            .NSanteiJunShiharaiRishiGaku = GetNValue(txtSanteiJunShiharaiRishiGaku)
            .NSanteiJunShiharaiChinshakuGaku = GetNValue(txtSanteiJunShiharaiChinshakuGaku)

            .NSeisanShunyuGaku = GetNValue(txtSeisanShunyuGaku)
            .NKazeiStandardKobutsuGaku = GetNValue(txtKazeiStandardKobutsuGaku)

            .NHikazeiKobutsuHoshuKyuyoGaku = GetNValue(txtHikazeiKobutsuHoshuKyuyoGaku)
            .NHikazeiKobutsuJunShiharaiRishiGaku = GetNValue(txtHikazeiKobutsujunShiharaiRishiGaku)
            .NHikazeiKobutsuJunShiharaiChinshakuGaku = GetNValue(txtHikazeiKobutsuJunShiharaiChinshakuGaku)
            .NHikazeiNogyoHoshuKyuyoGaku = GetNValue(txtHikazeiNogyoHoshuKyuyoGaku)
            .NHikazeiNogyoJunShiharaiRishiGaku = GetNValue(txtHikazeiNogyoJunShiharaiRishiGaku)
            .NHikazeiNogyoJunShiharaiChinshakuGaku = GetNValue(txtHikazeiNogyoJunShiharaiChinshakuGaku)
        End With
        ' The count is still 0 here because the new row is not yet attached, so the same test
        ' tells that a row was created above. Example: an empty table gets the filled row added
        ' and then holds 1 row.
        If 0 = ShinkokushoInputData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Count Then
            ShinkokushoInputData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.AddM_HtsC06x05x02x02Row(drM_HtsC06x05x02x02)
        End If
        drM_HtsC06x05x02x02 = Nothing

    End Sub
#End Region

#Region "メソッド"

    ''' <summary>
    ''' 青色申告書一般用・現金主義用 選択設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.03.31 新規作成
    ''' </history>
    Private Sub SetCboJigyoYoshikiKbn()
        '表示初期値を設定（0：一般）
        Me.cboJigyoYoshikiKbn.SelectedIndex = 0
        ' The first basic-info row decides the combo. For JigyoYoshikiKbn "0", the label and combo
        ' are hidden at index 0. For a DenkiKyokyuGyoKbn of True, they are hidden and forced to
        ' index 1. In every other case they stay visible at index 0.
        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Item(0)
            If .JigyoYoshikiKbn.Equals("0") = True Then
                Me.lblJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.Visible = False
            ElseIf .DenkiKyokyuGyoKbn = True Then
                Me.lblJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.SelectedIndex = 1
            End If
        End With
        ' Sets editRow again so it matches the combo even if setting SelectedIndex did not raise
        ' SelectedIndexChanged.
        nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex
    End Sub
#End Region


#Region "計算処理"

    ''' <summary>
    ''' C06x05x02x02部表面別表 計算処理（トリガーは各項目の変更処理 ※呼び出し可能な各イベント参照）
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.02 新規作成
    ''' </history>
    Private Sub calcTotal_Validated(sender As Object, e As EventArgs) Handles txtForeignJunShiharaiChinshakuGaku.Validated, txtForeignJunShiharaiRishiGaku.Validated, txtForeignHoshuKyuyoGaku.Validated, _
                                                                               txtHikazeiNogyoJunShiharaiChinshakuGaku.Validated, txtHikazeiNogyoJunShiharaiRishiGaku.Validated, txtHikazeiNogyoHoshuKyuyoGaku.Validated, _
                                                                               txtHikazeiKobutsuJunShiharaiChinshakuGaku.Validated, txtHikazeiKobutsujunShiharaiRishiGaku.Validated, txtHikazeiKobutsuHoshuKyuyoGaku.Validated, _
                                                                               txtHikazeiRingyoShiharaiChinshakuGaku.Validated, txtHikazeiRingyoJunShiharaiRishiGaku.Validated, txtHikazeiRingyoHoshuKyuyoGaku.Validated, _
                                                                               txtForeignKimatsuJugyoshaTotal.Validated, _
                                                                               txtKazeiStandardKobutsuGaku.Validated, txtSeisanShunyuGaku.Validated, txtSanteiJunShiharaiChinshakuGaku.Validated, _
                                                                               txtSanteiJunShiharaiRishiGaku.Validated, txtSanteiHoshuKyuyoGaku.Validated, txtForeignKimatsuJugyosha.Validated
        ' Leaving any of these input boxes after validation recalculates the whole page.
        CalcBeppyoHtsC06x05x02x02()
    End Sub

#Region "CalcLogicGW"

    ''' <summary>
    ''' C06x05x02x02 計算処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.01.06 新規作成
    ''' </history>
    Private Sub CalcControlHtsC06x05x02x02()
        ' The calculation gateway receives the declaration data converted to a DataSet and returns
        ' a result DataSet. SetCalcData then stores that result into ShinkokushoInputData. The
        ' controls are not redisplayed here.
        Dim cl As New HtsC06x05x02x02CalcLogicGW
        Dim ds As New DataSet
        ds = cl.CalcControl(UserContext, _
                            ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '計算結果格納
        SetCalcData(ds, ShinkokushoInputData)

        ' The returned set is released once SetCalcData has used it.
        ds.Dispose()
        ds = Nothing
        cl = Nothing
    End Sub

#End Region
#End Region

End Class
