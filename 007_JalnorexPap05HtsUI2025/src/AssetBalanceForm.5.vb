' Edits the asset-balance schedule page of a tax-return input tree. On load, the page picks the
' new or old layout by comparing the client's ToJigyoNendo value with a fixed cutoff date. When
' the page gains the tab, it recalculates through HtsCommon and fills the controls from the first
' row of the B14x09 and basic-info tables. When it loses the tab, PageCheck validates the page and
' PageSave runs. In between, Validated and overwrite-toggle events call CalcBeppyo. SetData sets
' the IsSettingData flag while it fills the controls, and the event handlers and GetData check
' that flag so that loading values does not start a recalculation or a read-back.
Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

#Region " プロパティ"

    ''' <summary>
    '''     HTS入力データを取得します。
    ''' </summary>
    ''' <returns>HTS入力データを返します。</returns>
    Private ReadOnly Property ShinkokushoInputData() As Data2025.HtsShinkokushoInputData
        Get
            ' The methods below read the input data through this property rather than through
            ' HtsData directly.
            Return HtsData
        End Get
    End Property

#End Region

#Region " メンバー変数"

#End Region

#Region " フォームイベント"

    ''' <summary>
    ''' Load
    ''' </summary>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ファインプレーによる新様式移行タイミングの関係
        If Not Date.Parse("2016/09/01") > UserContext.Komonsaki.ToJigyoNendo Then
            '新様式
            m_isShinyoshiki = True
        Else
            '旧様式
            m_isShinyoshiki = False

            ' Reached when ToJigyoNendo is earlier than the cutoff; a value equal to the cutoff
            ' counts as the new layout. With m_isShinyoshiki False, SetDataBeppyo skips the whole
            ' current-year block of fields.
            SetDisabledShinyoshiki()
        End If
    End Sub

#End Region

#Region " 画面制御(共通関数)メソッド"

    ''' <summary>
    '''     タブ選択前処理です。
    ''' </summary>
    ''' <returns>Trueの場合選択処理をキャンセルします。</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' The function returns True only when PageCheck fails. Every other path, including an
        ' exception caught below, reaches End Function without a Return, so VB yields False and
        ' the tab change goes ahead.
        Try

            'チェック処理
            If PageCheck() Then
                ' Returning here cancels the tab change. It also skips PageSave, SetF9KeyDisable
                ' and the CancellationFunctionButton call after the Try, so no screen value is
                ' written back to the data.
                Return True
            End If

            '画面の値をデータクラスに設定
            PageSave()

            'F9キー使用不可
            SetF9KeyDisable()

        Catch ex As Exception
            ' A failure in the check or the save is only reported; the selection is still not
            ' cancelled.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

        'ボタンコントロールが押された時の処理をアクティブにする
        CancellationFunctionButton()

    End Function

    ''' <summary>
    ''' タブ選択後処理です。
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        'ボタンコントロールが押された時の処理をアクティブにする
        CancellationFunctionButton()

        'チェック処理
        Try
            ' All three objects must exist, because CalcHtsAllNoLimitCheck is given the whole
            ' input data and SetData reads both tables. If any one is Nothing, the controls keep
            ' their previous values, but focus and F9 are still set below.
            If Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsB14x09Data Is Nothing AndAlso Not ShinkokushoInputData.HtsBasicInfoData Is Nothing Then
                '計算ルーチン起動
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                '画面へデータ表示
                SetData()
            End If

            ' Focus moves to the first prior-year amount whether or not data was displayed.
            txtShisanChoboKagaku1.Select()

            'F9キー使用可能
            SetF9KeyEnable()

        Catch ex As Exception
            ' If the calculation or SetData throws, the focus and F9 steps after it are skipped.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' タブ移動時のページチェック処理
    ''' </summary>
    ''' <returns>Trueの場合、移動を中止します</returns>
    Protected Overrides Function PageCheck() As Boolean

        '戻り値
        Dim result As Boolean = False

        'チェック処理
        result = Not IsValidJisshiKikan()

        '基底クラスのチェック処理を行う
        result = (result OrElse MyBase.PageCheck())

        ' True when IsValidJisshiKikan returns False or the base check fails. Because of OrElse,
        ' MyBase.PageCheck is not run once the local check has already failed.
        Return result

    End Function

#End Region

#Region " コントロールイベント"

    ''' <summary>
    ''' JalnorexDateTimeEditor_Validated
    ''' </summary>
    Private Sub JalnorexDateTimeEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtIkoDate1.Validated, txtIkoDate2.Validated, txtIkoDate3.Validated, txtGyoyoMisaiCalcJisshiDateFrom.Validated, _
                txtGyoyoMisaiCalcJisshiDateTo.Validated
        ' Date editors recalculate on every Validated, with no Modified test, so tabbing through
        ' an unchanged date still runs CalcBeppyo.
        Try

            '別表計算ルーチン起動
            CalcBeppyo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Numeric input fields whose edits feed the schedule calculation; each handler recalculates
    ''' only when the field was actually changed.
    ''' </summary>
    Private Sub JalnorexNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtEkikiFusannyuGaku.Validated, txtTokiKasanGaku.Validated, txtTokiJisshiJigyoShunyuGaku.Validated, _
        txtSonkiFusannyuGaku.Validated, txtTokiYoninGaku.Validated, txtTokiShishutsuGaku.Validated, txtJikaHyokasonGaku.Validated, _
        OwnValuationGainAmount.Validated, txtShushiChokaGaku.Validated, txtShutokuZaisanZanGaku2.Validated, txtFusaiChoboKagaku2.Validated, _
        txtRiekiTsumitateGaku2.Validated, txtShisanChoboKagaku2.Validated, txtRiekiTsumitateGaku1.Validated, txtFusaiChoboKagaku1.Validated, _
        txtShutokuZaisanZanGaku1.Validated, txtShisanChoboKagaku1.Validated, txtMisaiCalcShutokuGaku.Validated, txtGyoyoMisaiCalcTokiShisanShutokuGaku.Validated, _
        txtRiekiTsumitateGaku3.Validated, txtFusaiChoboKagaku3.Validated, txtShisanChoboKagaku3.Validated

        If sender Is Nothing Then Exit Sub

        Try

            ' If sender is not a JalnorexNumericEditor, CType throws. The Catch below then shows
            ' the error.
            Dim tb As Framework.UI.JalnorexNumericEditor = CType(sender, Framework.UI.JalnorexNumericEditor)

            ' Leaving a field without editing it does nothing. Modified is cleared before the
            ' calculation, so a repeated Validated for the same edit will not recalculate again,
            ' even if CalcBeppyo throws.
            If tb.Modified = False Then Exit Sub
            tb.Modified = False


            '別表計算ルーチン起動
            CalcBeppyo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Result editors hold either a computed value or a user override, and they follow the same
    ''' Modified rule as the plain numeric editors.
    ''' </summary>
    Private Sub JalnorexResultNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
         Handles txtToshoZaisanzangaku.Validated, txtGyoyoMisaiCalcTokiEkikinSannyuGaku.Validated, txtGyoyoMisaiCalcShisanMisaiGaku.Validated

        If sender Is Nothing Then Exit Sub

        Try
            Dim tb As Framework.UI.JalnorexResultNumericEditor = CType(sender, Framework.UI.JalnorexResultNumericEditor)

            If tb.Modified = False Then Exit Sub
            tb.Modified = False

            '別表計算ルーチン起動
            CalcBeppyo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Reacts when txtToshoZaisanzangaku's overwrite mode is switched, either through F5 or from
    ''' code.
    ''' </summary>
    Private Sub txtToshoZaisanzangaku_OverWriteCheckedChanged() Handles txtToshoZaisanzangaku.OverWriteCheckedChanged
        Try
            ' SetDataBeppyo assigns IsOverWrite on this control, and this guard keeps that
            ' assignment from starting a recalculation during loading.
            If IsSettingData = True Then Exit Sub

            ' Recalculates only when GetResultTextState reports OVER; any other state leaves the
            ' values as they are.
            If UIUtil.GetResultTextState(txtToshoZaisanzangaku) = UIUtil.TextState.OVER Then
                CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub ResultNumericEditor_OverWriteCheckedChanged() _
        Handles txtGyoyoMisaiCalcTokiEkikinSannyuGaku.OverWriteCheckedChanged, _
                txtGyoyoMisaiCalcShisanMisaiGaku.OverWriteCheckedChanged

        Try
            If IsSettingData = True Then Exit Sub

            ' The event carries no sender, so the changed editor is taken to be the focused
            ' control. If focus is on some other kind of control, TryCast gives Nothing and no
            ' recalculation happens.
            Dim tb As Framework.UI.JalnorexResultNumericEditor = TryCast(Me.ActiveControl, Framework.UI.JalnorexResultNumericEditor)
            If tb IsNot Nothing AndAlso UIUtil.GetResultTextState(tb) = UIUtil.TextState.OVER Then
                CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the Leave handler below keep F5 enabled only while one of the three result
    ''' editors has focus; MyF5KeyDown depends on this through F5Enabled.
    ''' </summary>
    Private Sub ResultNumericEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtToshoZaisanzangaku.Enter, _
                txtGyoyoMisaiCalcTokiEkikinSannyuGaku.Enter, _
                txtGyoyoMisaiCalcShisanMisaiGaku.Enter

        Try
            'F5キー使用可能
            EstablishFunctionButton()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub ResultNumericEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtToshoZaisanzangaku.Leave, _
                txtGyoyoMisaiCalcTokiEkikinSannyuGaku.Leave, _
                txtGyoyoMisaiCalcShisanMisaiGaku.Leave

        Try
            'F5キー使用不可
            CancellationFunctionButton()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try
            ' Ignores F5 unless a result editor's Enter handler has enabled it.
            If Not UclBaseFunction.F5Enabled Then Exit Sub

            Dim ownerControl As Framework.UI.JalnorexResultNumericEditor = TryCast(Me.ActiveControl, Framework.UI.JalnorexResultNumericEditor)
            If ownerControl IsNot Nothing Then
                ' Each press flips the mode. For example, pressing F5 twice in
                ' txtToshoZaisanzangaku turns overwrite on and then off again.
                ownerControl.IsOverWrite = Not ownerControl.IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region "基本情報データ行と画面項目のマッピング"

    ''' <summary>
    ''' 入力データより画面項目にデータをセットする
    ''' </summary>
    Private Sub SetData()

        ' The flag stays True for both fill steps, so the overwrite handlers and GetData ignore
        ' the changes those steps make.
        IsSettingData = True

        SetDataBasicInfo()
        SetDataBeppyo()

        IsSettingData = False

    End Sub

    Private Sub SetDataBeppyo()

        ' Only the first row is used. If the table is empty, every schedule control keeps its
        ' previous value.
        If 0 < ShinkokushoInputData.HtsB14x09Data.M_HtsB14x09.Count Then

            Dim data As Data2025.HtsB14x09Data.M_HtsB14x09Row = ShinkokushoInputData.HtsB14x09Data.M_HtsB14x09(0)

            HtsCommon.SetNValue(txtIkoDate1, data.NIkoDate1)                                          ' 【前年度】 iｰ2年度
            HtsCommon.SetNValue(txtShisanChoboKagaku1, data.NShisanChoboKagaku1)                      ' 【前年度】 実施事業の支援額
            HtsCommon.SetNValue(txtFusaiChoboKagaku1, data.NFusaiChoboKagaku1)                        ' 【前年度】 事業外部資金
            HtsCommon.SetNValue(txtRiekiTsumitateGaku1, data.NRiekiTsumitateGaku1)                    ' 【前年度】 事業利益
            HtsCommon.SetNValue(txtBokaShisanGaku1, data.NBokaShisanGaku1)                            ' 【前年度】 償却資産残高
            HtsCommon.SetNValue(txtShutokuZaisanZanGaku1, data.NShutokuZaisanZanGaku1)                ' 【前年度】 取得資産残高
            HtsCommon.SetNValue(txtRuisekiEkikinSanyuGau1, data.NRuisekiEkikinSannyuGau1)              ' 【前年度】 累計益金参入額
            HtsCommon.SetNValue(txtRuisekiSonkinSanyuGau1, data.NRuisekiSonkinSannyuGau1)              ' 【前年度】 累計損金参入額

            HtsCommon.SetNValue(txtIkoDate2, data.NIkoDate2)                                          ' 【１年前】 iｰ1年度
            HtsCommon.SetNValue(txtShisanChoboKagaku2, data.NShisanChoboKagaku2)                      ' 【１年前】 実施事業の支援額
            HtsCommon.SetNValue(txtFusaiChoboKagaku2, data.NFusaiChoboKagaku2)                        ' 【１年前】 事業外部資金
            HtsCommon.SetNValue(txtRiekiTsumitateGaku2, data.NRiekiTsumitateGaku2)                    ' 【１年前】 事業利益
            HtsCommon.SetNValue(txtBokaShisanGaku2, data.NBokaShisanGaku2)                            ' 【１年前】 償却資産残高
            HtsCommon.SetNValue(txtShutokuZaisanZanGaku2, data.NShutokuZaisanZanGaku2)                ' 【１年前】 取得資産残高

            HtsCommon.SetNValue(txtShushiChokaGaku, data.NShushiChokaGaku)                            ' 【１年前】 収支調整後当期損益
            HtsCommon.SetNValue(txtJikaHyokasonGaku, data.NJikaHyokasonGaku)                          ' 【１年前】 時価評価損
            ' OwnValuationGainAmount is also listed in the numeric Validated handler, so an edit
            ' to it triggers CalcBeppyo like the other input fields.
            HtsCommon.SetNValue(OwnValuationGainAmount, data.NJikaHyokaekiGaku)                       ' 【１年前】 時価評価益
            HtsCommon.SetNValue(txtZaisanzangaku, data.NZaisanzangaku)                                ' 【１年前】 簿価純資産残高
            HtsCommon.SetNValue(txtBokaJunshisanGaku, data.NBokaJunshisanGaku)                        ' 【１年前】 時価純資産残高
            HtsCommon.SetNValue(txtToshoTyoseiZaisanzangaku, data.NToshoChoseiZaisanzangaku)          ' 【１年前】 当初調整番号
            HtsCommon.SetNValue(txtRuisekiEkikinSanyuGau2, data.NRuisekiEkikinSanyuGau2)              ' 【１年前】 損金算入額超過額
            HtsCommon.SetNValue(txtRuisekiSonkinSanyuGau2, data.NRuisekiSonkinSanyuGau2)              ' 【１年前】 事業外部資金算入額超過額

            ' The flag chooses the source of the value. True shows the stored override
            ' NToshoZaisanzangaku. False shows NToshoChoseiZaisanzangaku, the value also shown in
            ' txtToshoTyoseiZaisanzangaku; for example, with the flag False and that column at
            ' 500, both controls show 500.
            If data.ToshoZaisanzangakuKbn Then
                'フラグが上書きモードの場合
                HtsCommon.SetNValue(txtToshoZaisanzangaku, data.NToshoZaisanzangaku)                      ' 【１年前】 当初簿価純資産残高
            Else
                'フラグが上書きモードOFFの場合
                HtsCommon.SetNValue(txtToshoZaisanzangaku, data.NToshoChoseiZaisanzangaku)                ' 【１年前】 当初簿価純資産残高
            End If
            'フラグの値を必ずセットする
            txtToshoZaisanzangaku.IsOverWrite = data.ToshoZaisanzangakuKbn                  ' 【１年前】 当初簿価純資産残高フラグ

            ' These current-period totals are set under both layouts.
            HtsCommon.SetNValue(txtTokiShishutsuGaku, data.NTokiShishutsuGaku)                        ' 当期支出額
            HtsCommon.SetNValue(txtSonkiFusannyuGaku, data.NSonkiFusannyuGaku)                        ' 損金不算入額
            HtsCommon.SetNValue(txtTokiYoninGaku, data.NTokiYoninGaku)                                ' 当期容認額
            HtsCommon.SetNValue(txtTokiMokutekiShishutsuGaku, data.NTokiMokutekiShishutsuGaku)        ' 当期目的支出額
            HtsCommon.SetNValue(txtTokiJisshiJigyoShunyuGaku, data.NTokiJisshiJigyoShunyuGaku)        ' 当期 実施事業収入額
            HtsCommon.SetNValue(txtEkikiFusannyuGaku, data.NEkikiFusannyuGaku)                        ' 益金不算入額
            HtsCommon.SetNValue(txtTokiKasanGaku, data.NTokiKasanGaku)                                ' 当期 加算額
            HtsCommon.SetNValue(txtJisshiJigyoShunyuGaku, data.NJisshiJigyoShunyuGaku)                ' 実施事業収入額
            HtsCommon.SetNValue(txtSashiki, data.NSashihiki)                                          ' 差引
            HtsCommon.SetNValue(txtTokiSonkiFusannyuGaku, data.NTokiSonkinFusannyuGaku)               ' 当期 損金不算入額
            HtsCommon.SetNValue(txtTokiEkikinFusannyuGaku, data.NTokiEkikinFusannyuGaku)              ' 当期 益金不算入額
            HtsCommon.SetNValue(txtKimatsuZaisanzangaku, data.NKimatsuZaisanzangaku)                  ' 事業年度末純資産額

            ' Under the old layout, these controls are never filled and keep whatever they held;
            ' Load has already called SetDisabledShinyoshiki for that case.
            If m_isShinyoshiki Then
                HtsCommon.SetNValue(txtIkoDate3, data.NIkoDate3)                                          ' 本年度
                HtsCommon.SetNValue(txtShisanChoboKagaku3, data.NShisanChoboKagaku3)                      ' 本年度
                HtsCommon.SetNValue(txtFusaiChoboKagaku3, data.NFusaiChoboKagaku3)                        ' 本年度
                HtsCommon.SetNValue(txtRiekiTsumitateGaku3, data.NRiekiTsumitateGaku3)                    ' 本年度
                HtsCommon.SetNValue(txtBokaShisanGaku3, data.NBokaShisanGaku3)                            ' 本年度
                HtsCommon.SetNValue(txtMisaiCalcShutokuGaku, data.NMisaiCalcShutokuGaku)                  ' 本年度
                HtsCommon.SetNValue(txtMisaiCalcBokaShisanGaku, data.NMisaiCalcBokaShisanGaku)            ' 本年度
                HtsCommon.SetNValue(txtMisaiCalcShutokuMisaiGaku, data.NMisaiCalcShutokuMisaiGaku)        ' 本年度
                HtsCommon.SetNValue(txtRuisekiEkikinSanyuGaku3, data.NRuisekiEkikinSanyuGaku3)            ' 本年度
                HtsCommon.SetNValue(txtRuisekiSonkinSanyuGaku3, data.NRuisekiSonkinSanyuGaku3)            ' 本年度

                HtsCommon.SetNValue(txtGyoyoMisaiCalcJisshiDateFrom, data.NGyoyoMisaiCalcJisshiDateFrom)  ' 事業年度未関連ー実施期間FROM
                HtsCommon.SetNValue(txtGyoyoMisaiCalcJisshiDateTo, data.NGyoyoMisaiCalcJisshiDateTo)      ' 事業年度未関連ー実施期間TO
                ' The value is written before its overwrite flag; the flag is then set
                ' unconditionally so that the control's mode always matches the row.
                HtsCommon.SetNValue(txtGyoyoMisaiCalcShisanMisaiGaku, data.NGyoyoMisaiCalcShisanMisaiGaku)                         ' 事業年度末残高(事業年度未関連)

                'フラグの値を必ずセットする
                txtGyoyoMisaiCalcShisanMisaiGaku.IsOverWrite = data.GyoyoMisaiCalcShisanMisaiGakuKbn

                HtsCommon.SetNValue(txtGyoyoMisaiCalcTokiShisanShutokuGaku, data.NGyoyoMisaiCalcTokiShisanShutokuGaku)    ' 当期間取得金額(事業年度未関連)

                ' Same pattern as the previous editor: the value first, then its overwrite flag
                ' taken from the row.
                HtsCommon.SetNValue(txtGyoyoMisaiCalcTokiEkikinSannyuGaku, data.NGyoyoMisaiCalcTokiEkikinSannyuGaku)  ' 当期間益金参入額超過額(事業年度未関連)

                'フラグの値を必ずセットする
                txtGyoyoMisaiCalcTokiEkikinSannyuGaku.IsOverWrite = data.GyoyoMisaiCalcTokiEkikinSannyuGakuKbn

                HtsCommon.SetNValue(txtGyoyoMisaiCalcKimatsuShutokuGaku, data.NGyoyoMisaiCalcKimatsuShutokuGaku)          ' 事業年度末取得金額(事業年度未関連)    別表14(3)
            End If

            ' This only drops the local reference; the row stays in the table.
            data = Nothing

        End If

    End Sub

    Private Sub SetDataBasicInfo()

        ' If the basic-info table is empty, jigyoNendoTsukisu keeps its previous value.
        If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then

            Dim data As Data2025.HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            ' The rounded-up month count of the fiscal year is kept in a form-level field rather
            ' than shown in a control.
            jigyoNendoTsukisu = data.NJigyoNendoTsukiRoundUp                ' 事業年度の月数

            data = Nothing

        End If

    End Sub

    ''' <summary>
    ''' 画面項目より入力データにデータを設定する
    ''' </summary>
    Private Sub GetData()

        ' Returns without calling GetDataBeppyo while SetData is filling the controls, so
        ' half-loaded values are not read back into the data.
        If IsSettingData Then Exit Sub

        GetDataBeppyo()

    End Sub

#End Region


End Class
