' Fills this page's controls from the first B14x02 row and steers keyboard focus as the user
' enters and leaves the page. On entry, PageAfterSelect recalculates the input data and fills the
' controls through SetData. It then picks the enabled layout and the initial focus from the first
' basic-info row's HojinKbn and KoekiHojinIppanShadanKbn. On leaving, PageBeforeSelect runs
' PageCheck and then, when PageCheck returns False, PageSave, which calls GetData and then
' CalcControlHtsB14x02. F9 is disabled on leaving and enabled again at the end of entry. The key
' handlers move focus into the detail grid's first cell going forward, and from btnAffirmation
' back to its last cell.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine

Imports Jalnorex.Pap05.Hts.Data2025

Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.MultiRow

Partial Public Class frmHtsB14x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "コントロール"

#End Region

#Region "画面遷移処理"

    ''' <summary>
    ''' KeyExitイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub txtKoekiKokugaiKifuGaku_KeyExit(ByVal sender As System.Object, _
                                         ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                                         Handles txtKoekiKokugaiKifuGaku.KeyExit
        ' Only a forward exit with Next or Enter jumps into the detail grid at its first cell.
        ' Other exit keys get no handling here.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next OrElse _
                e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                ' The active cell is set before Focus, so the grid takes focus on its top-left
                ' cell rather than on whatever cell was active before.
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = New MPosition(0, 0, 0)
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Focus()
            End If

        Catch ex As Exception
            ' The catch-all keeps the exception inside the event handler and shows it in a modal
            ' OK dialog with the Hand icon.
            Dim P_errorMessage As String = ""
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(P_errorMessage, ex), _
                                                             System.Windows.Forms.MessageBoxButtons.OK, _
                                                             System.Windows.Forms.MessageBoxIcon.Hand, _
                                                             False)
        End Try
    End Sub

    ''' <summary>
    ''' KeyExitイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks></remarks>
    Private Sub txtOtherSonkinFusannyuGaku_KeyExit(ByVal sender As System.Object, _
                                         ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                                         Handles txtOtherSonkinFusannyuGaku.KeyExit
        ' This is the same forward jump as the handler above, here for a box filled in the general
        ' (Other) branch of SetDataB14x02x, so either layout enters the grid at its first cell.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next OrElse _
                e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = New MPosition(0, 0, 0)
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Focus()
            End If

        Catch ex As Exception
            Dim P_errorMessage As String = ""
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(P_errorMessage, ex), _
                                                             System.Windows.Forms.MessageBoxButtons.OK, _
                                                             System.Windows.Forms.MessageBoxIcon.Hand, _
                                                             False)
        End Try
    End Sub


    ''' <summary>
    '''  キー押下時イベント
    ''' </summary>
    ''' <param name="keyData">押されたキー情報</param>
    ''' <returns>処理済みの場合True</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' This handles the reverse direction. When btnAffirmation has focus, Shift+Tab or
        ' Shift+Enter goes back to the grid's last cell. The match is on the control name and on
        ' the exact key combination, so Ctrl+Shift+Tab, for example, falls through to the base
        ' class.
        If Me.ActiveControl.Name = Me.btnAffirmation.Name Then

            If keyData = (System.Windows.Forms.Keys.Tab Or System.Windows.Forms.Keys.Shift) OrElse _
               keyData = (System.Windows.Forms.Keys.Enter Or System.Windows.Forms.Keys.Shift) Then

                ' These are the last row and column indexes. A grid with 10 rows and 5 columns
                ' gives MPosition(9, 4, 0).
                Dim P_row As Integer = Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.MaxMRows - 1

                Dim P_col As Integer = Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.MaxColumns - 1

                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = New MPosition(P_row, P_col, 0)
                Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Focus()

                ' Returning True marks the key as processed, so the base dialog-key handling does
                ' not also move focus.
                Return True

            End If

        End If

        ' All other keys, and any key pressed while another control is active, go through the
        ' normal dialog-key processing.
        Return MyBase.ProcessDialogKey(keyData)

    End Function
#End Region

#Region "画面切替前処理"

    ''' <summary>
    ''' Runs when leaving this page. If PageCheck returns True, the method returns True at once and
    ''' nothing is saved. Otherwise it saves the page, disables F9 and reaches the end with
    ''' Boolean's default False. F9 is enabled again at the end of PageAfterSelect.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            If Me.PageCheck() Then
                Return True
            End If
            PageSave()

            SetF9KeyDisable()
        Catch ex As Exception
            ' Any failure during the check or save is shown in an OK dialog instead of leaving the
            ' method.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    System.Windows.Forms.MessageBoxButtons.OK, _
                                    System.Windows.Forms.MessageBoxIcon.Hand, _
                                    False)
        End Try

    End Function
#End Region

#Region "画面処理"

    ''' <summary>
    ''' Runs when this page is shown. It recalculates and fills the controls only when B14x02 data
    ''' has at least one row. After that it always resets scrolling and the grid's position, sets
    ''' the initial focus and enables F9.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            DisabledFunction()

            ' These defaults drive the later branches. With no B14x02 rows, hojinKbn stays empty,
            ' SetEnable is never called and focus goes to txtOtherOtherKifuGaku.
            Dim hojinKbn As String = ""
            Dim ikkatuKazeiKbn As Boolean = False

            If Not Me.ShinkokushoInputData Is Nothing _
               AndAlso Not Me.ShinkokushoInputData.HtsB14x02Data Is Nothing _
               AndAlso Me.ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02.Count > 0 Then

                ''全計算処理（財務情報のみ)
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, Me.ShinkokushoInputData)

                '画面表示
                Me.SetData(True)

                ' Only row 0 of the basic info is read. Its two flags decide the layout here, the
                ' focus below and the branch SetDataB14x02x fills.
                hojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
                ikkatuKazeiKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn

                '申告書
                If hojinKbn.Equals("1") Then
                    If ikkatuKazeiKbn = False Then
                        Me.SetEnable(True)

                    Else
                        Me.SetEnable(False)
                    End If
                Else
                    Me.SetEnable(False)
                End If

            End If

            '初期フォーカスの設定
            Me.MainPanel.AutoScrollPosition = New System.Drawing.Point(0, 0)
            ' The grid's active cell and top-left are reset on every entry, so the grid does not
            ' keep the cell or scroll position from an earlier visit.
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = New MPosition(0, 0, 0)
            Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.TopLeft = New MPosition(0, 0, 0)

            ' The initial focus follows the SetEnable condition: txtKoekiRishiKuriireGaku when
            ' SetEnable(True) was chosen, otherwise txtOtherOtherKifuGaku.
            If hojinKbn.Equals("1") Then
                If ikkatuKazeiKbn = False Then

                    Me.ActiveControl = Me.txtKoekiRishiKuriireGaku
                Else
                    Me.ActiveControl = Me.txtOtherOtherKifuGaku
                End If
            Else
                Me.ActiveControl = Me.txtOtherOtherKifuGaku
            End If

            ' F9 is enabled only after every step above completes. An exception jumps to the
            ' Catch, which skips this call.
            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                    System.Windows.Forms.MessageBoxButtons.OK, _
                                    System.Windows.Forms.MessageBoxIcon.Hand, _
                                    False)

        End Try
    End Sub

#End Region

#Region "保存処理"
    ''' <summary>
    ''' 確認時処理を行う
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        'データセット
        Me.GetData(True)

        ' GetData(True) runs first, then CalcControlHtsB14x02, so the calculation follows the
        ' values just read back from the controls. PageBeforeSelect calls this method only after
        ' PageCheck returns False.
        CalcControlHtsB14x02()

    End Function
#End Region

#Region "画面表示"
    ''' <summary>
    ''' HtsShinkokushoInputDataの内容を画面に設定します。
    ''' </summary>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        ' IsSettingData is True for the whole fill: basic info, then the B14x02 row, then its
        ' detail rows. It is set back to False after the last of these.
        Me.IsSettingData = True
        '基本情報
        Me.SetDataBasicInfo()
        'B14x02データ
        Me.SetDataB14x02x()
        'B14x02明細データ
        Me.SetDataB14x02xMeisai(isPageSelect)
        Me.IsSettingData = False
    End Sub

#Region "SetData"

    ''' <summary>
    ''' 基本情報の内容をコントロールに設定します。
    ''' </summary>
    Private Sub SetDataBasicInfo()
        '基本情報
        If 0 < Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
            ' Only the first basic-info row is used. With no rows, the box keeps its current
            ' value.
            With Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

                HtsCommon.SetNValue(Me.txtOtherShihonTukiAmbunGakuTuki, .NJigyoNendoTsukiRoundDown)
            End With

        End If
    End Sub

    ''' <summary>
    ''' HtsB14x02データからコントロールに設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB14x02x()

        'データの件数が0より多い場合
        If 0 < Me.ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02.Count Then

            Dim P_dataRow As HtsB14x02Data.M_HtsB14x02Row
            Dim hojinKbn As String = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
            Dim ikkatuKazeiKbn As Boolean = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn
            Dim ikkatuFlg As Boolean

            ' ikkatuFlg is True only for HojinKbn "1" with KoekiHojinIppanShadanKbn False, and
            ' True selects the Koeki controls in the Else branch. Every other combination fills
            ' the general (Other) controls. The controls of the branch not taken are not touched
            ' here.
            If hojinKbn = "1" AndAlso ikkatuKazeiKbn = False Then
                ikkatuFlg = True
            Else
                ikkatuFlg = False
            End If

            ' Only row 0 of M_HtsB14x02 is shown. The count check above ensures it exists.
            P_dataRow = Me.ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02(0)

            If Not ikkatuFlg Then
                '一般型
                HtsCommon.SetNValue(Me.txtOtherKifuGakuSubTotal, P_dataRow.NOtherKifuGakuSubTotal)
                HtsCommon.SetNValue(Me.txtOtherRenketsuHojinKifuGaku, P_dataRow.NOtherRenketsuHojinKifuGaku)
                HtsCommon.SetNValue(Me.txtOtherKifuGakuTotal, P_dataRow.NOtherKifuGakuTotal)
                HtsCommon.SetNValue(Me.txtOtherKokugaiIgaiKifuGaku, P_dataRow.NOtherKokugaiIgaiKifuGaku)
                HtsCommon.SetNValue(Me.txtOtherKokugaiKifuGaku, P_dataRow.NOtherKokugaiKifuGaku)
                HtsCommon.SetNValue(Me.txtOtherOtherKifuGaku, P_dataRow.NOtherOtherKifuGaku)
                HtsCommon.SetNValue(Me.txtOtherShihonGaku, P_dataRow.NOtherShihonGaku)
                HtsCommon.SetNValue(Me.txtOtherShihonTukiAmbunGaku, P_dataRow.NOtherShihonTukiAmbunGaku)

                HtsCommon.SetNValue(Me.txtOtherShihonTukiAmbunGakuSub, P_dataRow.NOtherShihonTukiAmbunGakuSub)


                HtsCommon.SetNValue(Me.txtOtherShishutsumaeShotokuGaku, P_dataRow.NOtherShishutsumaeShotokuGaku)
                HtsCommon.SetNValue(Me.txtOtherShishutsumaeShotokuPercentGaku, P_dataRow.NOtherShishutsumaeShotokuPercentGaku)

                HtsCommon.SetNValue(Me.txtOtherShiteiKifuGaku1, P_dataRow.NOtherShiteiKifuGaku1)
                HtsCommon.SetNValue(Me.txtOtherShiteiKifuGaku2, P_dataRow.NOtherShiteiKifuGaku2)

                HtsCommon.SetNValue(Me.txtOtherShotokuKariTotal, P_dataRow.NOtherShotokuKariTotal)
                HtsCommon.SetNValue(Me.txtOtherSonkinFusannyuGaku, P_dataRow.NOtherSonkinFusannyuGaku)
                HtsCommon.SetNValue(Me.txtOtherSonkinFusannyuKokugaiKifuGaku, P_dataRow.NOtherSonkinFusannyuKokugaiKifuGaku)
                HtsCommon.SetNValue(Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku, P_dataRow.NOtherSonkinFusannyuRenketsuHojinKifuGaku)
                HtsCommon.SetNValue(Me.txtOtherSonkinFusannyuSashihikiTotal, P_dataRow.NOtherSonkinFusannyuSashihikiTotal)

                HtsCommon.SetNValue(Me.txtOtherSonkinSannyuGaku, P_dataRow.NOtherSonkinSannyuGaku)
                HtsCommon.SetNValue(Me.txtOtherSonkinSannyuLimitGaku, P_dataRow.NOtherSonkinSannyuLimitGaku)
                HtsCommon.SetNValue(Me.txtOtherTokuteiHojinKifuGaku, P_dataRow.NOtherTokuteiHojinKifuGaku)
                HtsCommon.SetNValue(Me.txtOtherShishutsumaeShotokuGakuSub, P_dataRow.NOtherShishutsumaeShotokuGakuSub)
                HtsCommon.SetNValue(Me.txtOtherShihonTukiAmbunGakuSub1, P_dataRow.NOtherShihonTsukiAmbunGakuSub1)

                HtsCommon.SetNValue(Me.txtOtherSpecialSonkinSannyuGaku, P_dataRow.NOtherSpecialSonkinSannyuGaku)
                HtsCommon.SetNValue(Me.txtOtherShishutsumaeShotokuPercentGakuBunshi, P_dataRow.OtherShishutsumaeShotokuPercentGakuBunshi)


                ' The three ratio boxes get fixed text chosen by the start of the business year,
                ' not values taken from the data row. A year starting on the date in the code or
                ' later shows 4, 6.25 and 3.75. A year starting the day before shows 2, 5.00 and
                ' 2.50.
                If DateValue("2012/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                    HtsCommon.SetNValue(Me.txtOtherSonkinSannyuLimitGakuBumbo, "4")
                    HtsCommon.SetNValue(Me.txtOtherShishutsumaeShotokuGakuSubBunshi, "6.25")
                    HtsCommon.SetNValue(Me.txtOtherShihonTukiAmbunGakuSub1Bunshi, "3.75")
                Else
                    HtsCommon.SetNValue(Me.txtOtherSonkinSannyuLimitGakuBumbo, "2")
                    HtsCommon.SetNValue(Me.txtOtherShishutsumaeShotokuGakuSubBunshi, "5.00")
                    HtsCommon.SetNValue(Me.txtOtherShihonTukiAmbunGakuSub1Bunshi, "2.50")
                End If


            Else
                '法人税法の規定により単体による一括申告
                HtsCommon.SetNValue(Me.txtKoekiKifuGakuTotal, P_dataRow.NKoekiKifuGakuTotal)
                HtsCommon.SetNValue(Me.txtKoekiKokugaiIgaiKifuGaku, P_dataRow.NKoekiKokugaiIgaiKifuGaku)
                HtsCommon.SetNValue(Me.txtKoekiKokugaiKifuGaku, P_dataRow.NKoekiKokugaiKifuGaku)
                HtsCommon.SetNValue(Me.txtKoekiOtherKifuGaku, P_dataRow.NKoekiOtherKifuGaku)
                HtsCommon.SetNValue(Me.txtKoekiRishiKuriireGaku, P_dataRow.NKoekiRishiKuriireGaku)
                HtsCommon.SetNValue(Me.txtKoekiMinashiKifuGaku, P_dataRow.NKoekiMinashiKifuGaku)

                ' Both buttons of each radio pair are set explicitly, so exactly one of them is
                ' checked. KoekiNinteiTokuteiKbn False checks optHiGaito, and True checks
                ' optGaito.
                If P_dataRow.KoekiNinteiTokuteiKbn = False Then
                    Me.optHiGaito.Checked = True
                    Me.optGaito.Checked = False
                Else
                    Me.optHiGaito.Checked = False
                    Me.optGaito.Checked = True
                End If

                HtsCommon.SetNValue(Me.txtKoekiShishutsumaeShotokuGaku, P_dataRow.NKoekiShishutsumaeShotokuGaku)
                HtsCommon.SetNValue(Me.txtKoekiShishutsumaeShotokuPercentGaku, P_dataRow.NKoekiShishutsumaeShotokuPercentGaku)
                HtsCommon.SetNValue(Me.txtKoekiShiteiKifuGaku2, P_dataRow.NKoekiShiteiKifuGaku2)

                ' KoekiShishutsumaeShotokuPercentKbn False checks Option20Button, and True checks
                ' Option50Button.
                If P_dataRow.KoekiShishutsumaeShotokuPercentKbn = False Then
                    Me.Option50Button.Checked = False
                    Me.Option20Button.Checked = True
                Else
                    Me.Option50Button.Checked = True
                    Me.Option20Button.Checked = False
                End If

                HtsCommon.SetNValue(Me.txtKoekiShotokuKariTotal, P_dataRow.NKoekiShotokuKariTotal)
                HtsCommon.SetNValue(Me.txtKoekiSonkinFusannyuGaku, P_dataRow.NKoekiSonkinFusannyuGaku)
                HtsCommon.SetNValue(Me.txtKoekiSonkinFusannyuKokugaiKifuGaku, P_dataRow.NKoekiSonkinFusannyuKokugaiKifuGaku)
                HtsCommon.SetNValue(Me.txtKoekiSonkinFusannyuSashihikiTotal, P_dataRow.NKoekiSonkinFusannyuSashihikiTotal)
                HtsCommon.SetNValue(Me.txtKoekiSonkinSannyuLimitGaku, P_dataRow.NKoekiSonkinSannyuLimitGaku)

                HtsCommon.SetNValue(Me.txtKoekiSpecialGendoGaku, P_dataRow.NKoekiSpecialGendoGaku)
                HtsCommon.SetNValue(Me.txtKoekiYushiGaku, P_dataRow.NKoekiYushiGaku)

            End If
            ' The three totals are filled after either branch, so they appear in both layouts.
            HtsCommon.SetNValue(Me.txtShiteiKifuTotal, P_dataRow.NShiteiKifuTotal)
            HtsCommon.SetNValue(Me.txtTokuteiKifuTotal, P_dataRow.NTokuteiKifuTotal)
            HtsCommon.SetNValue(Me.txtOtherKifuTotal, P_dataRow.NSonotaKifuTotal)

        End If

    End Sub

#End Region

#End Region

End Class
