' A tree page that shows and edits one schedule of the return: numeric and date editors feed
' CalcBeppyo whenever their values change, and the six overwrite-capable editors also toggle
' between entered and calculated values through F5. PageAfterSelect recalculates everything, reads
' the linkage flag from the first relation row and fills the screen with SetData. PageBeforeSelect
' validates the three date ranges, then writes the screen back with GetData and recalculates. The
' fields isPageAfterSelect, isHojinKojinRendoKbn, IsSettingData and nowJigyoYoshikiKbn.editRow are
' shared between these handlers and decide when a recalculation or a GetData is skipped.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class frmHtsC06x05x06x03_Old
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Narrows the base page's HtsData to the input-data type by DirectCast, which throws
    ''' InvalidCastException if it holds any other type; callers run it inside Try blocks that show
    ''' the error.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#Region "オーバーライドメソッド"
    ' 20180817 ADD START 税制改正対応 消費税及び地方消費税の申告書別表２の新様式対応
    '------------------------------
    '画面保存処理(オーバーライド)
    '------------------------------
    Protected Overrides Function PageSave() As Boolean
        ' GetData must run before CalcControl so the recalculation works on the values just read
        ' from the screen. No Return is reached, so the result is the Boolean default False.
        Try
            '表示データの取得
            GetData()

            '再計算
            CalcControl()

        Catch ex As Exception
            ' The exception is shown rather than rethrown, so PageBeforeSelect goes on to reset
            ' the function keys even after a failed save.
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Function
    ' 20180817 ADD END
    '------------------------------
    '画面チェック処理(オーバーライド)
    '------------------------------
    Protected Overrides Function PageCheck() As Boolean

        ' Form.Validate returns False when the active control's validation is cancelled; as with
        ' the date checks below, True from PageCheck means "stop, there is an error".
        If Not Me.Validate Then
            Return True
        End If

        ClearErrorField(Me)

        '日付関連入力チェック

        If DateErrorCheck(Me.txtHikakuJigyoNendoFrom, Me.txtHikakuJigyoNendoTo) Then
            ' The From/To pairs are checked in order (comparison period, previous year, specific
            ' period) and the first failing pair ends the check, so later pairs are not examined.
            Return True
        End If

        If DateErrorCheck(Me.txtZenJigyoNendoJigyoNendoFrom, Me.txtZenJigyoNendoJigyoNendoTo) Then
            Return True
        End If

        If DateErrorCheck(Me.txtTokuteiKikanJigyoNendoFrom, Me.txtTokuteiKikanJigyoNendoTo) Then
            Return True
        End If

        ' False means every date pair passed and the caller may continue.
        Return False

    End Function

    '------------------------------
    'ページ遷移時処理(オーバーライド)
    '------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' When PageCheck reports an error, the method returns True at once, so nothing is saved
        ' and F8/F9 keep the state PageAfterSelect gave them. Otherwise the result is the default
        ' False.
        Try
            'チェック処理
            If PageCheck() Then
                Return True
            End If

            '保存処理
            PageSave()

            '' ファンクションキーの設定
            UclBaseFunction.F8Enabled = False
            UclBaseFunction.F8KeyText = String.Empty
            ' F8 and F9 are turned off on leaving and turned back on in PageAfterSelect, so they
            ' stay active only while this page is shown.
            SetF9KeyDisable()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Function

    '------------------------------
    'ページ遷移後処理(オーバーライド)
    '------------------------------
    Protected Overrides Sub PageAfterSelect()
        Try
            ' While this flag is True, a SelectedIndexChanged raised on cboJigyoYoshikiKbn during
            ' the load skips GetData, so the screen's old values are not written over the freshly
            ' calculated data.
            isPageAfterSelect = True

            '計算処理（件数制限チェックなし）
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            '別表二の情報を取得
            isHojinKojinRendoKbn = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).HojinKojinRendoKbn
            SetIsHojinKojinRendoKbn()

            'データセット
            SetData()

            'ファンクションキーの設定
            UclBaseFunction.F8Enabled = True
            ' This label names the action run by the F8KeyDown handler (quote, then recalculate).
            UclBaseFunction.F8KeyText = "法人税" & vbNewLine & "別表引用"
            SetF9KeyEnable()

            ' Items 1 and 2 of each group are enabled through UIUtil, while items 3, 4 and the
            ' number labels are disabled by setting Enabled directly.
            UIUtil.SetEnable(Me.lblHikazeiGasKyokyugyoGaku1)
            UIUtil.SetEnable(Me.lblHikazeiGasKyokyugyoGaku2)
            Me.lblHikazeiGasKyokyugyoGaku3.Enabled = False
            Me.lblHikazeiGasKyokyugyoGaku4.Enabled = False
            Me.lblHikazeiGasKyokyugyoGakuNo.Enabled = False
            UIUtil.SetEnable(Me.lblHikazeiGasKyokyugyoJyugyoshasu1)
            UIUtil.SetEnable(Me.lblHikazeiGasKyokyugyoJyugyoshasu2)
            Me.lblHikazeiGasKyokyugyoJyugyoshasuNo.Enabled = False

            'フォーカスセット
            Me.txtKimatsuJughoinSu.Focus()

            ' Cleared here and again in Finally, so the flag cannot stay True after an exception
            ' and block later GetData calls.
            isPageAfterSelect = False
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
            isPageAfterSelect = False
        End Try
    End Sub

    '------------------------------------------
    ' 帳票終了後処理（オーバーライド)
    '------------------------------------------
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' 20180817 ADD START 税制改正対応 消費税及び地方消費税の申告書別表２の新様式対応
        If isCancel Then
            ' Only a cancelled close calls the base method and restores the F8 key; a normal close
            ' does nothing here, not even the base call.
            MyBase.PageCloseAfter(isCancel)
            ' ファンクションキーの設定
            UclBaseFunction.F8Enabled = True
            UclBaseFunction.F8KeyText = "法人税" & vbNewLine & "別表引用"
        End If
        ' 20180817 ADD END

    End Sub
    ' 20180817 ADD START 税制改正対応 消費税及び地方消費税の申告書別表２の新様式対応
#End Region
    ' 20180817 ADD END 

#Region "イベント"

    ''' <summary>
    ''' F5 is offered only while one of the six overwrite-capable editors has focus; the Leave
    ''' handler hides it again and F5KeyDown checks F5Enabled, so F5 elsewhere does nothing.
    ''' </summary>
    Private Sub UwagakiControl_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtFukakachiKojogaku.Enter _
        , txtHikazeiKojogaku.Enter _
        , txtKeizokuKoyoshaKyuyoShikyuZokaRate.Enter _
        , txtHikakuKoyoshaKyuyoGaku.Enter _
        , txtKeizokuKoyoshaHikakuKyuyoGaku.Enter _
        , txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Enter
        Try

            '' ファンクションキーF5（上書き切替）の表示
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"


        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    '-------------------------------
    'EnterLeave処理
    '-------------------------------
    Private Sub UwagakiControl_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtFukakachiKojogaku.Leave _
        , txtHikazeiKojogaku.Leave _
        , txtKeizokuKoyoshaKyuyoShikyuZokaRate.Leave _
        , txtHikakuKoyoshaKyuyoGaku.Leave _
        , txtKeizokuKoyoshaHikakuKyuyoGaku.Leave _
        , txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Leave

        Try

            '' ファンクションキーF5（上書き切替）の非表示
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = String.Empty


        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try

    End Sub

    '------------------
    '上書きチェック時
    '------------------
    Private Sub txtKeizokuKoyoshaKyuyoShikyuZokaRate_OverWriteCheckedChanged() Handles txtKeizokuKoyoshaKyuyoShikyuZokaRate.OverWriteCheckedChanged
        ' IsSettingData is True while data is loaded into the screen, so toggles made by that load
        ' do not start a calculation.
        Try
            'データセット中は処理を行わない
            If IsSettingData Then
                Exit Try
            End If

            '別表計算
            If Not txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite Then
                ' Only switching overwrite off recalculates, so the calculated value replaces what
                ' the user typed; switching it on keeps the current value until the user edits it.
                ' The five handlers below follow the same rule for their own editors.
                CalcBeppyo()
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    '------------------
    '上書きチェック時
    '------------------
    Private Sub txtHikakuKoyoshaKyuyoGaku_OverWriteCheckedChanged() Handles txtHikakuKoyoshaKyuyoGaku.OverWriteCheckedChanged
        Try
            'データセット中は処理を行わない
            If IsSettingData Then
                Exit Try
            End If

            '別表計算
            If Not txtHikakuKoyoshaKyuyoGaku.IsOverWrite Then
                CalcBeppyo()
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    '------------------
    '上書きチェック時
    '------------------
    Private Sub txtKeizokuKoyoshaHikakuKyuyoGaku_OverWriteCheckedChanged() Handles txtKeizokuKoyoshaHikakuKyuyoGaku.OverWriteCheckedChanged
        Try
            'データセット中は処理を行わない
            If IsSettingData Then
                Exit Try
            End If

            '別表計算
            If Not txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite Then
                CalcBeppyo()
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    '------------------
    '上書きチェック時
    '------------------
    Private Sub txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku_OverWriteCheckedChanged() Handles txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.OverWriteCheckedChanged
        Try
            'データセット中は処理を行わない
            If IsSettingData Then
                Exit Try
            End If

            '別表計算
            If Not txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite Then
                CalcBeppyo()
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    '------------------
    '上書きチェック時
    '------------------
    Private Sub txtHikazeiKojogaku_OverWriteCheckedChanged() Handles txtHikazeiKojogaku.OverWriteCheckedChanged
        Try
            'データセット中は処理を行わない
            If IsSettingData Then
                Exit Try
            End If

            '別表計算
            If Not txtHikazeiKojogaku.IsOverWrite Then
                CalcBeppyo()
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    '------------------
    '上書きチェック時
    '------------------
    Private Sub txtFukakachiKojogaku_OverWriteCheckedChanged() Handles txtFukakachiKojogaku.OverWriteCheckedChanged
        Try
            'データセット中は処理を行わない
            If IsSettingData Then
                Exit Try
            End If

            '別表計算
            If Not txtFukakachiKojogaku.IsOverWrite Then
                CalcBeppyo()
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    '----------------------------
    'Validated処理(Uwagaki用)
    '----------------------------
    Private Sub UwagakiControl_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtFukakachiKojogaku.Validated _
        , txtHikazeiKojogaku.Validated _
        , txtKeizokuKoyoshaKyuyoShikyuZokaRate.Validated _
        , txtHikakuKoyoshaKyuyoGaku.Validated _
        , txtKeizokuKoyoshaHikakuKyuyoGaku.Validated _
        , txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Validated
        Try

            '値が変わった場合別表計算実施
            Dim txt As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)

            ' Modified is reset after the calculation, so a later Validated without a new edit
            ' does not recalculate again.
            If txt.Modified Then

                '別表計算処理
                CalcBeppyo()
                txt.Modified = False

            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try

    End Sub

    '-------------------------------
    'Validated処理
    '-------------------------------
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    txtHikazeiShotokukazeiJyugyoshasu.Validated _
    , txtHikazeiJyugyoshasu.Validated _
    , txtHikazeiShotokukazeiJigyogaku.Validated _
    , txtHikazeiShunyukazeiJyugyoshasu.Validated _
    , txtHikazeiShunyukazeiJigyogaku.Validated _
    , txtKimatsuShihonkinGaku.Validated _
    , txtKoyoAnteiJoseiKingaku.Validated _
    , txtKokunaiKoyoshaKyuyoGaku.Validated _
    , txtKyuyoShiharaiKinGaku.Validated _
    , txtHikakuJigyoTsukisuBunbo.Validated _
    , txtHikakuKoyoAnteiJoseiKingaku.Validated _
    , txtHikakuKoyoAnteiJoseiKingakuSoto.Validated _
    , txtHikakuKyuyoShiharaiKinGakuSoto.Validated _
    , txtHikakuKyuyoShiharaiKinGaku.Validated _
    , txtHikakuKokunaiKyuyoShikyuGakuSoto.Validated _
    , txtHikakuKokunaiKyuyoShikyuGaku.Validated _
    , txtTokuteiKoyoAnteiJoseiGaku.Validated _
    , txtZenJigyoNendoKoyoAnteiJoseiGaku.Validated _
    , txtTekiyoKoyoAnteiJoseiGaku.Validated _
    , txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Validated _
    , txtTekiyoKoyoshaKyuyoShikyuGaku.Validated _
    , txtTokuteiKikanJigyoNendoTsukisuBunbo.Validated _
    , txtTokuteiKyuyoTashaShiharaiGaku.Validated _
    , txtTokuteiKoyoshaKyuyoShikyuGaku.Validated _
    , txtZenJigyoNendoKyuyoTashaShiharaiGaku.Validated _
    , txtTekiyoKyuyoTashaShiharaiGaku.Validated _
        , txtKimatsuJughoinSu.Validated
        Try
            ' When the linkage flag is set, edits to the capital amount start no calculation, and
            ' its Modified flag stays as it is.
            If sender Is Me.txtKimatsuShihonkinGaku AndAlso isHojinKojinRendoKbn Then
                Exit Try
            End If

            '値が変わった場合別表計算実施
            Dim txt As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)

            ' Example: tabbing through an editor without typing leaves Modified False, so leaving
            ' it costs no recalculation.
            If txt.Modified Then

                '別表計算処理
                CalcBeppyo()
                txt.Modified = False

            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try

    End Sub

    '-------------------------------
    'DateTimeEditor_Validated
    '-------------------------------
    Private Sub DateTimeEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtHikakuJigyoNendoTo.Validated _
        , txtHikakuJigyoNendoFrom.Validated _
        , txtTokuteiKikanJigyoNendoTo.Validated _
        , txtZenJigyoNendoJigyoNendoTo.Validated _
        , txtTokuteiKikanJigyoNendoFrom.Validated _
        , txtZenJigyoNendoJigyoNendoFrom.Validated
        ' Date editors recalculate on every Validated, edited or not, because no Modified test is
        ' made for them.
        Try
            CalcBeppyo()
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    ' 20171018 ADD START 連結法人_データ保持対応　
    Private Sub chkMultiStakeHolderKbn_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMultiStakeHolderKbn.CheckedChanged
        Try
            ' Skipped during data loading, like the overwrite toggles, so setting the checkbox
            ' from stored data does not recalculate.
            If IsSettingData Then
                Exit Try
            End If

            CalcBeppyo()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub
    ' 20171018 ADD END 連結法人_データ保持対応

    Private Sub frmHtsC06x05x06x03_Old_F5KeyDown() Handles Me.F5KeyDown
        Try
            If Not UclBaseFunction.F5Enabled Then
                Exit Sub
            End If

            ' The active control's name picks the editor whose overwrite flag is flipped; any
            ' other control matches no Case and nothing changes. Flipping the flag raises
            ' OverWriteCheckedChanged, which recalculates when overwrite is turned off.
            Select Case ActiveControl.Name
                Case txtKeizokuKoyoshaKyuyoShikyuZokaRate.Name
                    txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite = Not txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite
                Case txtHikakuKoyoshaKyuyoGaku.Name
                    txtHikakuKoyoshaKyuyoGaku.IsOverWrite = Not txtHikakuKoyoshaKyuyoGaku.IsOverWrite
                Case txtKeizokuKoyoshaHikakuKyuyoGaku.Name
                    txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite = Not txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite
                Case txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name
                    txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = Not txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite
                Case txtHikazeiKojogaku.Name
                    txtHikazeiKojogaku.IsOverWrite = Not txtHikazeiKojogaku.IsOverWrite
                Case txtFukakachiKojogaku.Name
                    txtFukakachiKojogaku.IsOverWrite = Not txtFukakachiKojogaku.IsOverWrite
            End Select
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    Private Sub frmHtsC06x05x06x03_Old_F8KeyDown() Handles Me.F8KeyDown
        ' The active control is kept because the quoting moves focus; focusing btnAffirmation
        ' first makes any grid end its edit before QuoteBeppyo reads the values.
        Try
            '引用処理中はフォーカスが移るため、アクティブコントロール保持
            Dim tmpActiveControl As System.Windows.Forms.Control = Me.ActiveControl

            '別表引用処理中はフォーカスを戻す(グリッドにEndEdit)
            btnAffirmation.Focus()

            ' Quoting comes before CalcBeppyo so the calculation includes the quoted amounts.
            QuoteBeppyo()
            CalcBeppyo()

            '引用処理中はフォーカスが移るため、アクティブコントロールをセット
            tmpActiveControl.Focus()

            ' Reached only when quoting and calculation finish without an exception; a failure
            ' shows the error instead of this message.
            ShowMessage(UserContext, "Hts_Inf_InyoFinished")

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
        End Try
    End Sub

    '-------------------------------
    'LoadEventHandler
    '-------------------------------
    Private Sub frmHtsC06x05x06x03_Old_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' -1 marks "no kind selected yet": it matches no real index, and the editRow >= 0 test
            ' in SelectedIndexChanged keeps the first selection from calling GetData.
            nowJigyoYoshikiKbn.editRow = -1
            SetCboJigyoYoshikiKbn()
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "内部処理"

    '-------------------------
    '事業年度区分(法定通常)
    '-------------------------
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        If cboJigyoYoshikiKbn.SelectedIndex = nowJigyoYoshikiKbn.editRow Then
            Return
        End If

        '任意リストの内容エラー
        If PageCheck() Then
            ' Example: editRow is 0, the user picks 1, a date range fails, the index goes back to
            ' 0, the event fires again, 0 equals editRow and it returns, so the screen keeps kind
            ' 0's values.
            cboJigyoYoshikiKbn.SelectedIndex = nowJigyoYoshikiKbn.editRow
            Return
        End If

        ' The screen values are saved under the kind being left before editRow changes; this is
        ' skipped on the first selection (editRow -1) and while PageAfterSelect is loading.
        If nowJigyoYoshikiKbn.editRow >= 0 AndAlso Not isPageAfterSelect Then
            GetData()
        End If

        ' Updated before SetData, so SetData and later events see the new kind.
        nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex

        ' All six date editors are reinitialised before SetData fills the screen for the newly
        ' selected kind.
        InitDateTimeEditor3(txtHikakuJigyoNendoFrom)
        InitDateTimeEditor3(txtHikakuJigyoNendoTo)

        InitDateTimeEditor3(txtZenJigyoNendoJigyoNendoFrom)
        InitDateTimeEditor3(txtZenJigyoNendoJigyoNendoTo)

        InitDateTimeEditor3(txtTokuteiKikanJigyoNendoFrom)
        InitDateTimeEditor3(txtTokuteiKikanJigyoNendoTo)

        SetData()

    End Sub

#End Region

End Class
