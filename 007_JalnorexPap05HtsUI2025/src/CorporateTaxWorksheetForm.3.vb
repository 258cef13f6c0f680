''' <summary>
''' 16号書式-1（別表三（一））Form
''' </summary>
Partial Public Class frmHtsB03x01
    Inherits frmHtsTreePageBase

#Region "プロパティ"
    ''' <summary>HTS申告書データクラス</summary>
    Private ReadOnly Property ShinkokushoInputData() As Data2025.HtsShinkokushoInputData
        Get
            ' DirectCast throws if HtsData holds some other type, while a Nothing HtsData comes
            ' back as Nothing, which is why callers test the result before use.
            Return DirectCast(HtsData, Data2025.HtsShinkokushoInputData)
        End Get
    End Property
#End Region

#Region "オーバーライドメソッド"

    ''' <summary>
    ''' ページ保存処理
    ''' </summary>
    ''' <returns>
    ''' True:チェックエラー有　False:チェックエラー無
    ''' </returns>
    Protected Overrides Function PageSave() As Boolean
        Dim isCheckError As Boolean

        Try

            ' The page is saved only when input data is present. GetData first copies the entered
            ' values into the B03x01 row. Then the control-level calculation runs on that updated
            ' data and merges its results back.
            If Not ShinkokushoInputData Is Nothing Then
                'データ取得
                GetData()

                'コントロールごと計算処理
                CalcControlHtsB03x01()
            End If
        Catch ex As Exception
            ' The exception is shown in a dialog and swallowed, so the caller still gets the
            ' return value below and carries on.
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        Return isCheckError

    End Function

    ''' <summary>
    ''' ページ選択時処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try
            ' Everything is recalculated before the controls are filled, so values entered on
            ' other pages show up in this page's derived fields.
            Call HtsCommon.CalcHtsAllNoLimitCheck(UserContext, Me.ShinkokushoInputData)

            ' The controls are loaded only when this form's data table container exists.
            ' SetData(True) also restores each overwrite field's Explicit or Normal state from its
            ' stored flag.
            If (Me.ShinkokushoInputData IsNot Nothing) AndAlso _
                (Me.ShinkokushoInputData.HtsB03x01Data IsNot Nothing) Then

                'データ設定
                Call Me.SetData(True)
            End If

            ' Focus starts on this amount field. It is not one of the four overwrite-capable
            ' fields, so F5 stays disabled until one of those is entered.
            Me.txtToukiRyuhoShotokuKinUchi.Select()
            ' SetEnabled disables four labels every time the page is selected.
            Me.SetEnabled()

            Call Me.SetF9KeyEnable()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <returns>
    ''' True:遷移NG False:遷移OK
    ''' </returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Dim retNG As Boolean

        Try
            ' When PageCheck reports a problem, True is returned at once and blocks navigation.
            ' PageSave and the F9 disabling are both skipped.
            If Me.PageCheck Then
                Return True
            End If

            'ページ内保存処理
            Me.PageSave()

            ' F9 is disabled only after the save, undoing what PageAfterSelect enabled.
            Call Me.SetF9KeyDisable()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        ' Any path that reaches here returns False and allows navigation. This includes the case
        ' where PageSave or the F9 call threw and the dialog was shown.
        Return retNG
    End Function
#End Region

#Region "イベントメソッド"

    ''' <summary>
    ''' フォーカス取得
    ''' </summary>
    Private Sub txtToukiBasicHojinZei_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToukiHojinZei.Enter, txtChushoKigyoTokiBasicHojinZei.Enter, txtToukiBasicHojinZei.Enter, txtToukiRyuhoShotokuKin.Enter
        ' Only the four overwrite-capable fields are wired to this handler, so F5 (overwrite
        ' toggle) is available only while one of them has focus.
        Try
            'フォーカス取得時処理
            Me.EnabledFunction()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス喪失
    ''' </summary>
    Private Sub txtToukiBasicHojinZei_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToukiHojinZei.Leave, txtChushoKigyoTokiBasicHojinZei.Leave, txtToukiBasicHojinZei.Leave, txtToukiRyuhoShotokuKin.Leave
        ' Leaving any of the four fields clears the F5 caption and disables it, so a later F5
        ' press returns early in the F5 handler.
        Try
            'フォーカス喪失時処理
            Me.DisabledFunction()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 上書きチェックボックスが変更された場合の処理
    ''' </summary>
    Private Sub txtToukiRyuhoShotokuKin_OverWriteCheckedChanged() _
                                Handles txtToukiRyuhoShotokuKin.OverWriteCheckedChanged
        Try
            ' This guard skips recalculation while SetData is writing values and states into the
            ' controls.
            If Me.IsSettingData Then Exit Sub

            ' Recalculation runs only when the field has become Explicit, meaning a user-entered
            ' value. Switching back to any other state does not trigger a recalculation here.
            If Framework.UI.UIUtil.GetResultTextState(Me.txtToukiRyuhoShotokuKin) = Framework.UI.UIUtil.TextState.Explicit Then
                '端数額再計算
                Me.CalcBeppyoHtsB03x01()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 上書きチェックボックスが変更された場合の処理
    ''' </summary>
    Private Sub txtToukiHojinZei_OverWriteCheckedChanged() _
                                Handles txtToukiHojinZei.OverWriteCheckedChanged
        ' Works the same way as the handler above, for the current-period corporate tax field:
        ' skip while loading, and recalculate only on the Explicit state.
        Try
            If Me.IsSettingData Then Exit Sub

            If Framework.UI.UIUtil.GetResultTextState(Me.txtToukiHojinZei) = Framework.UI.UIUtil.TextState.Explicit Then
                '端数額再計算
                Me.CalcBeppyoHtsB03x01()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrite-state handler for the basic corporate tax field. It follows the same guard and
    ''' Explicit-only rule as the other three.
    ''' </summary>
    Private Sub txtToukiBasicHojinZei_OverWriteCheckedChanged() _
                        Handles txtToukiBasicHojinZei.OverWriteCheckedChanged
        Try
            If Me.IsSettingData Then Exit Sub

            If Framework.UI.UIUtil.GetResultTextState(Me.txtToukiBasicHojinZei) = Framework.UI.UIUtil.TextState.Explicit Then
                '端数額再計算
                Me.CalcBeppyoHtsB03x01()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 上書きチェックボックスが変更された場合の処理
    ''' </summary>
    Private Sub txtChushoKigyoTokiBasicHojinZei_OverWriteCheckedChanged() _
                        Handles txtChushoKigyoTokiBasicHojinZei.OverWriteCheckedChanged
        ' Overwrite-state handler for the small-business basic corporate tax field, with the same
        ' loading guard.
        Try
            If Me.IsSettingData Then Exit Sub

            If Framework.UI.UIUtil.GetResultTextState(Me.txtChushoKigyoTokiBasicHojinZei) = Framework.UI.UIUtil.TextState.Explicit Then
                '端数額再計算
                Me.CalcBeppyoHtsB03x01()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' フォーカス喪失
    ''' </summary>
    Private Sub Calc_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtKazeiRyuhoZei3000UnderRate.Validated _
            , txtKazeiRyuhoZeiOkuUnderRate.Validated _
            , txtKazeiRyuhoZeiOkuOverRate.Validated _
            , txtTokiRyuhoZenkiHaito.Validated _
            , txtTokiRyuhoTokiHaito.Validated _
            , txtToukiRyuhoShotokuKinUchi.Validated _
            , txtToukiHojinZei.Validated _
            , txtForeignShotokuZeiGaku.Validated _
            , txtTokuteiKifukinKojoGaku.Validated _
            , txtChushoKigyoTokiBasicHojinZei.Validated _
            , txtToukiBasicHojinZei.Validated _
            , txtToukiJuminZeiRate.Validated _
            , txtToukiRyuhoShotokuKin.Validated

        Try
            ' Every control wired to this handler must cast to JalnorexNumericEditor, or the
            ' cast throws and the error dialog appears.
            Dim emEditor As Framework.UI.JalnorexNumericEditor = DirectCast(sender, Framework.UI.JalnorexNumericEditor)

            ' Recalculation runs only when the editor reports an edit, so tabbing through
            ' unchanged fields calls no service.
            If emEditor.Modified Then
                'Modifiedの設定によって値更新の判断をする
                Me.CalcBeppyoHtsB03x01()
            End If
            ' The flag is reset whether or not a calculation ran. The next Validated without a new
            ' edit is then a no-op. The flag is not reset if CalcBeppyoHtsB03x01 threw first.
            emEditor.Modified = False

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キー押下時
    ''' </summary>
    Private Sub frmHtsB03x01_F5KeyDown() Handles Me.F5KeyDown

        Try
            ' This early return matches the Enter/Leave handlers: F5 acts only while one of the
            ' four overwrite fields is focused.
            If Not Me.UclBaseFunction.F5Enabled Then
                Return
            End If

            ' Select Case True takes the first focused field in listed order and inverts its
            ' IsOverWrite. Case Else leaves every state untouched when focus is elsewhere.
            Select Case True
                Case Me.txtToukiRyuhoShotokuKin.Focused
                    Me.txtToukiRyuhoShotokuKin.IsOverWrite = Not Me.txtToukiRyuhoShotokuKin.IsOverWrite
                Case Me.txtToukiHojinZei.Focused
                    Me.txtToukiHojinZei.IsOverWrite = Not Me.txtToukiHojinZei.IsOverWrite
                Case Me.txtToukiBasicHojinZei.Focused
                    Me.txtToukiBasicHojinZei.IsOverWrite = Not Me.txtToukiBasicHojinZei.IsOverWrite
                Case Me.txtChushoKigyoTokiBasicHojinZei.Focused
                    Me.txtChushoKigyoTokiBasicHojinZei.IsOverWrite = Not Me.txtChushoKigyoTokiBasicHojinZei.IsOverWrite
                Case Else
                    Exit Sub
            End Select

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "データ設定処理"
    ''' <summary>
    ''' データ設定処理
    ''' </summary>
    ''' <param name="isPageSelect">データバインディング:True データバインディング以外:False</param>
    Private Sub SetData(ByVal isPageSelect As Boolean)

        ' The flag is set for the whole load. The OverWriteCheckedChanged handlers and GetData
        ' check it and do nothing, so a half-filled page is never read back or recalculated.
        Me.IsSettingData = True

        Try
            'データバインディング
            Call Me.SetDataB03x01(isPageSelect)

            Call Me.SetDataBasic()
        Finally
            ' The flag is cleared in Finally so that an exception during loading does not leave
            ' recalculation and data capture disabled for good.
            Me.IsSettingData = False
        End Try

    End Sub

    ''' <summary>
    ''' B03x01データ設定処理
    ''' </summary>
    ''' <param name="isPageSelect">データバインディング:True データバインディング以外:False</param>
    Private Sub SetDataB03x01(ByVal isPageSelect As Boolean)

        ' Only the first row is ever shown. If the table is empty, the controls keep whatever they
        ' already contained.
        If 0 < Me.ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01.Count Then

            Dim rowB03x01 As Data2025.HtsB03x01Data.M_HtsB03x01Row = Me.ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01(0)

            HtsCommon.SetNValue(Me.txtKazeiRyuhoKin3000UnderGaku, rowB03x01.NKazeiRyuhoKin3000UnderGaku)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoKinOkuUnderGaku, rowB03x01.NKazeiRyuhoKinOkuUnderGaku)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoKinOkuOverGaku, rowB03x01.NKazeiRyuhoKinOkuOverGaku)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoKinTotal, rowB03x01.NKazeiRyuhoKinTotal)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoZei3000UnderRate, rowB03x01.NKazeiRyuhoZei3000UnderRate)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoZei3000UnderPercentGaku, rowB03x01.NKazeiRyuhoZei3000UnderPercentGaku)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoZeiOkuUnderRate, rowB03x01.NKazeiRyuhoZeiOkuUnderRate)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoZeiOkuUnderPercentGaku, rowB03x01.NKazeiRyuhoZeiOkuUnderPercentGaku)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoZeiOkuOverRate, rowB03x01.NKazeiRyuhoZeiOkuOverRate)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoZeiOkuOverPercentGaku, rowB03x01.NKazeiRyuhoZeiOkuOverPercentGaku)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoZeiTotal, rowB03x01.NKazeiRyuhoZeiTotal)
            HtsCommon.SetNValue(Me.txtToukiRyuhoShotokuKinUchi, rowB03x01.NTokiRyuhoShotokuKinUchi)
            HtsCommon.SetNValue(Me.txtToukiRyuhoShotokuKin, rowB03x01.NTokiRyuhoShotokuKin)
            HtsCommon.SetNValue(Me.txtTokiRyuhoZenkiHaito, rowB03x01.NTokiRyuhoZenkiHaito)
            HtsCommon.SetNValue(Me.txtTokiRyuhoTokiHaito, rowB03x01.NTokiRyuhoTokiHaito)
            HtsCommon.SetNValue(Me.txtToukiHojinZei, rowB03x01.NTokiHojinZei)
            ' The same stored value feeds two display controls. This happens here and again for
            ' the resident tax rate below.
            HtsCommon.SetNValue(Me.txtSashihikiTokiJuminzei, rowB03x01.NSashihikiTokiJuminzei)
            HtsCommon.SetNValue(Me.txtSashihikiTokiJuminzei2, rowB03x01.NSashihikiTokiJuminzei)
            HtsCommon.SetNValue(Me.txtForeignShotokuZeiGaku, rowB03x01.NForeignShotokuZeiGaku)
            HtsCommon.SetNValue(Me.txtHojinzeiTotal, rowB03x01.NHojinZeiTotal)
            HtsCommon.SetNValue(Me.txtOtherHojinChoboGenzangaku, rowB03x01.NOtherHojinChoboGenzangaku)
            HtsCommon.SetNValue(Me.txtToukiRyuhoKin, rowB03x01.NTokiRyuhoKin)
            HtsCommon.SetNValue(Me.txtRyuhoKojoGaku, rowB03x01.NRyuhoKojoGaku)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoKin, rowB03x01.NKazeiRyuhoKin)
            HtsCommon.SetNValue(Me.txtToukiBasicHojinZei, rowB03x01.NTokiBasicHojinZei)
            HtsCommon.SetNValue(Me.txtChushoKigyoTokiBasicHojinZei, rowB03x01.NChushoKigyoTokiBasicHojinZei)
            HtsCommon.SetNValue(Me.txtToukiJuminZeiRate, rowB03x01.NTokiJuminZeiRate)
            HtsCommon.SetNValue(Me.txtToukiJuminZeiRate2, rowB03x01.NTokiJuminZeiRate)
            HtsCommon.SetNValue(Me.txtToukiJuminZei, rowB03x01.NTokiJuminZei)
            HtsCommon.SetNValue(Me.txtTokuteiKifukinKojoGaku, rowB03x01.NTokuteiKifukinKojoGaku)
            HtsCommon.SetNValue(Me.txtChoseiChihoZeiKojoGaku, rowB03x01.NChoseiChihoZeiKojoGaku)
            HtsCommon.SetNValue(Me.txtJuminzeiKojoGaku, rowB03x01.NJuminzeiKojoGaku)

            ' Overwrite states are restored only on page selection. After a recalculation
            ' (isPageSelect False), the states the user set on screen stay as they are. A False
            ' flag maps to Explicit (user-entered), and True maps to Normal.
            If isPageSelect Then
                '区分設定
                If Not rowB03x01.TokiRyuhoShotokuKinKbn Then
                    Framework.UI.UIUtil.SetResultTextState(Me.txtToukiRyuhoShotokuKin, Framework.UI.UIUtil.TextState.Explicit)
                Else
                    Framework.UI.UIUtil.SetResultTextState(Me.txtToukiRyuhoShotokuKin, Framework.UI.UIUtil.TextState.Normal)
                End If
                If Not rowB03x01.TokiHojinZeiKbn Then
                    Framework.UI.UIUtil.SetResultTextState(Me.txtToukiHojinZei, Framework.UI.UIUtil.TextState.Explicit)
                Else
                    Framework.UI.UIUtil.SetResultTextState(Me.txtToukiHojinZei, Framework.UI.UIUtil.TextState.Normal)
                End If
                If Not rowB03x01.TokiBasicHojinZeiKbn Then
                    Framework.UI.UIUtil.SetResultTextState(Me.txtToukiBasicHojinZei, Framework.UI.UIUtil.TextState.Explicit)
                Else
                    Framework.UI.UIUtil.SetResultTextState(Me.txtToukiBasicHojinZei, Framework.UI.UIUtil.TextState.Normal)
                End If
                If Not rowB03x01.ChushoKigyoTokiBasicHojinZeiKbn Then
                    Framework.UI.UIUtil.SetResultTextState(Me.txtChushoKigyoTokiBasicHojinZei, Framework.UI.UIUtil.TextState.Explicit)
                Else
                    Framework.UI.UIUtil.SetResultTextState(Me.txtChushoKigyoTokiBasicHojinZei, Framework.UI.UIUtil.TextState.Normal)
                End If
            End If

            ' Clearing the local reference only drops this method's handle to the row. The row
            ' itself stays in the table.
            rowB03x01 = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Basicデータ設定処理
    ''' </summary>
    Private Sub SetDataBasic()

        ' The basic-info table supplies the rounded-up fiscal-year month count. The same month
        ' count is shown next to both the under-30-million and under-100-million amount lines.
        If 0 < Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then

            HtsCommon.SetNValue(Me.txtKazeiRyuhoKin3000UnderGakuTuki, Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundUp)
            HtsCommon.SetNValue(Me.txtKazeiRyuhoKinOkuUnderGakuTuki, Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundUp)

        End If
    End Sub
#End Region

#Region "データ取得処理"

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    Private Sub GetData()

        ' While SetData is loading, controls may still hold earlier values, so no data is captured
        ' during that time.
        If Me.IsSettingData Then Exit Sub

        'B03x01
        Me.GetDataB03x01()

    End Sub

    ''' <summary>
    ''' B03x01データ取得処理
    ''' </summary>
    Private Sub GetDataB03x01()

        Dim row As Data2025.HtsB03x01Data.M_HtsB03x01Row

        ' On the first save no row exists yet. A new row is created and stamped with the office ID
        ' and the client's internal ID from UserContext.
        If 0 = Me.ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01.Count Then
            row = Me.ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01.NewM_HtsB03x01Row
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID

        Else
            row = Me.ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01(0)

        End If

        With row
            ' Only the enterable fields are written back. Computed totals such as
            ' NKazeiRyuhoKinTotal are never read from the controls, since the calculation service
            ' produces them.
            .NKazeiRyuhoZei3000UnderRate = HtsCommon.GetNValue(Me.txtKazeiRyuhoZei3000UnderRate)
            .NKazeiRyuhoZeiOkuUnderRate = HtsCommon.GetNValue(Me.txtKazeiRyuhoZeiOkuUnderRate)
            .NKazeiRyuhoZeiOkuOverRate = HtsCommon.GetNValue(Me.txtKazeiRyuhoZeiOkuOverRate)
            .NTokiRyuhoShotokuKinUchi = HtsCommon.GetNValue(Me.txtToukiRyuhoShotokuKinUchi)
            .NTokiRyuhoShotokuKin = HtsCommon.GetNValue(Me.txtToukiRyuhoShotokuKin)
            .NTokiRyuhoZenkiHaito = HtsCommon.GetNValue(Me.txtTokiRyuhoZenkiHaito)
            .NTokiRyuhoTokiHaito = HtsCommon.GetNValue(Me.txtTokiRyuhoTokiHaito)
            .NTokiHojinZei = HtsCommon.GetNValue(Me.txtToukiHojinZei)
            .NForeignShotokuZeiGaku = HtsCommon.GetNValue(Me.txtForeignShotokuZeiGaku)
            .NTokiBasicHojinZei = HtsCommon.GetNValue(Me.txtToukiBasicHojinZei)
            .NChushoKigyoTokiBasicHojinZei = HtsCommon.GetNValue(Me.txtChushoKigyoTokiBasicHojinZei)
            .NTokiJuminZeiRate = HtsCommon.GetNValue(Me.txtToukiJuminZeiRate)
            .NTokuteiKifukinKojoGaku = HtsCommon.GetNValue(Me.txtTokuteiKifukinKojoGaku)

            ' Each overwrite flag is True only when the field is in the Normal state. Explicit and
            ' any other state both store False. PageAfterSelect reads these flags back to restore
            ' the states.
            If Framework.UI.UIUtil.GetResultTextState(Me.txtToukiRyuhoShotokuKin) = Framework.UI.UIUtil.TextState.Normal Then
                .NTokiRyuhoShotokuKinKbn = True
            Else
                .NTokiRyuhoShotokuKinKbn = False
            End If
            If Framework.UI.UIUtil.GetResultTextState(Me.txtToukiHojinZei) = Framework.UI.UIUtil.TextState.Normal Then
                .NTokiHojinZeiKbn = True
            Else
                .NTokiHojinZeiKbn = False
            End If
            If Framework.UI.UIUtil.GetResultTextState(Me.txtToukiBasicHojinZei) = Framework.UI.UIUtil.TextState.Normal Then
                .NTokiBasicHojinZeiKbn = True
            Else
                .NTokiBasicHojinZeiKbn = False
            End If
            If Framework.UI.UIUtil.GetResultTextState(Me.txtChushoKigyoTokiBasicHojinZei) = Framework.UI.UIUtil.TextState.Normal Then
                .NChushoKigyoTokiBasicHojinZeiKbn = True
            Else
                .NChushoKigyoTokiBasicHojinZeiKbn = False
            End If
        End With

        ' The count is checked again so a new row is appended only once, and only after all its
        ' fields are filled. A row taken from the table is already attached and needs no add.
        If 0 = Me.ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01.Count Then
            Me.ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01.AddM_HtsB03x01Row(row)
        End If

        row = Nothing
    End Sub
#End Region

#Region "計算処理"

    ''' <summary>
    ''' B03x01単票計算処理
    ''' </summary>
    Private Sub CalcBeppyoHtsB03x01()
        ' CalcBeppyoHtsB03x01 runs a full round trip. It captures the screen, sends the whole
        ' return as a DataSet, merges the calculated result, and redisplays it.
        Dim calcLogic As New Hts.UI.ServiceGateway2025.HtsB03x01CalcLogicGW
        'データ設定
        Me.GetData()
        Dim resultData As New DataSet
        ' The DataSet created on the line above is replaced by the service's result here, so only
        ' the returned DataSet is disposed below.
        resultData = calcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        'データ設定
        Call HtsCommon.SetCalcData(resultData, Me.ShinkokushoInputData)
        Me.SetData(False)

        'リソース解放
        resultData.Dispose()
        resultData = Nothing
        calcLogic = Nothing

    End Sub

    ''' <summary>
    ''' B第三コントロールごと計算処理
    ''' </summary>
    Private Sub CalcControlHtsB03x01()

        ' Unlike CalcBeppyoHtsB03x01, this method neither captures nor redisplays. It relies on
        ' PageSave having called GetData just before, and it leaves the controls unchanged because
        ' the page is being left.
        Dim calcLogic As New Hts.UI.ServiceGateway2025.HtsB03x01CalcLogicGW

        Dim resultData As New DataSet

        ' The service receives a DataSet snapshot of the whole return. Its result is merged into
        ' ShinkokushoInputData rather than replacing it.
        resultData = calcLogic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        'データ設定
        Call HtsCommon.SetCalcData(resultData, Me.ShinkokushoInputData)

        'リソース解放
        resultData.Dispose()
        resultData = Nothing
        calcLogic = Nothing
    End Sub

#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' ファンクションを有効にする
    ''' </summary>
    Private Sub EnabledFunction()

        ' The caption and the enabled flag are set together. The F5 handler checks F5Enabled, not
        ' the caption.
        Me.UclBaseFunction.F5KeyText = "上書切替"
        Me.UclBaseFunction.F5Enabled = True

    End Sub

    ''' <summary>
    ''' ファンクションを無効にする
    ''' </summary>
    Private Sub DisabledFunction()

        ' Clearing the caption as well as disabling hides the F5 label while focus is outside the
        ' four overwrite fields.
        Me.UclBaseFunction.F5KeyText = ""
        Me.UclBaseFunction.F5Enabled = False

    End Sub

    ''' <summary>
    ''' コントロール活性/非活性設定処理
    ''' </summary>
    Private Sub SetEnabled()
        ' These four labels are always disabled, with state None. Nothing on this page enables
        ' them again.
        Call Framework.UI.UIUtil.SetEnable(Me.lblRenketsuHonjinHaitoTokiShiharaigaku1, False, Framework.UI.UIUtil.TextState.None)
        Call Framework.UI.UIUtil.SetEnable(Me.lblRenketsuHonjinHaitoTokiShiharaigaku2, False, Framework.UI.UIUtil.TextState.None)
        Call Framework.UI.UIUtil.SetEnable(Me.lblRenketsuHonjinHaitoTokiUketorigaku1, False, Framework.UI.UIUtil.TextState.None)
        Call Framework.UI.UIUtil.SetEnable(Me.lblRenketsuHonjinHaitoTokiUketorigaku2, False, Framework.UI.UIUtil.TextState.None)
    End Sub
#End Region


End Class
