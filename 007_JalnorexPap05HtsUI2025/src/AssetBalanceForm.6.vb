' Copies the form's detail controls into a single M_HtsB14x09 row, sends all of
' ShinkokushoInputData to the HtsB14x09 calculation gateway, and merges the results back into that
' same object. PageSave runs GetData and then CalcControl, in that order, so the calculation sees
' the current screen values. CalcBeppyo also wraps its gateway call with GetData before it and
' SetData after it, so the controls show the recomputed amounts. The remaining members set or
' clear the F5 "上書切替" key, lock the controls in pnlMeisai3, and check the implementation-period
' date pair.
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB14x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    '''  明細別表のデータを取得します。
    ''' </summary>
    Private Sub GetDataBeppyo()
        '新行情報の取得
        Dim drM_HtsB14x09 As HtsB14x09Data.M_HtsB14x09Row
        ' Only index 0 of the table is ever read or written. An empty table gets a new, still
        ' unattached row stamped with the office and client IDs from UserContext. Otherwise the
        ' existing first row is reused, so repeated calls overwrite its values rather than adding
        ' more rows.
        If 0 = Me.ShinkokushoInputData.HtsB14x09Data.M_HtsB14x09.Count Then
            drM_HtsB14x09 = Me.ShinkokushoInputData.HtsB14x09Data.M_HtsB14x09.NewM_HtsB14x09Row
            drM_HtsB14x09.NJimushoID = UserContext.JimushoID
            drM_HtsB14x09.NNaibuID = UserContext.Komonsaki.NaibuID
        Else
            drM_HtsB14x09 = Me.ShinkokushoInputData.HtsB14x09Data.M_HtsB14x09(0)
        End If
        With drM_HtsB14x09
            ' Each row field is filled from its matching control through HtsCommon.GetNValue, and
            ' every field is reassigned on each call.
            .NIkoDate1 = HtsCommon.GetNValue(Me.txtIkoDate1)
            .NShisanChoboKagaku1 = HtsCommon.GetNValue(Me.txtShisanChoboKagaku1)
            .NFusaiChoboKagaku1 = HtsCommon.GetNValue(Me.txtFusaiChoboKagaku1)
            .NRiekiTsumitateGaku1 = HtsCommon.GetNValue(Me.txtRiekiTsumitateGaku1)
            .NBokaShisanGaku1 = HtsCommon.GetNValue(Me.txtBokaShisanGaku1)
            .NShutokuZaisanZanGaku1 = HtsCommon.GetNValue(Me.txtShutokuZaisanZanGaku1)
            .NRuisekiEkikinSannyuGau1 = HtsCommon.GetNValue(Me.txtRuisekiEkikinSanyuGau1)
            .NRuisekiSonkinSannyuGau1 = HtsCommon.GetNValue(Me.txtRuisekiSonkinSanyuGau1)
            .NIkoDate2 = HtsCommon.GetNValue(Me.txtIkoDate2)
            .NShisanChoboKagaku2 = HtsCommon.GetNValue(Me.txtShisanChoboKagaku2)
            .NFusaiChoboKagaku2 = HtsCommon.GetNValue(Me.txtFusaiChoboKagaku2)
            .NRiekiTsumitateGaku2 = HtsCommon.GetNValue(Me.txtRiekiTsumitateGaku2)
            .NBokaShisanGaku2 = HtsCommon.GetNValue(Me.txtBokaShisanGaku2)
            .NShutokuZaisanZanGaku2 = HtsCommon.GetNValue(Me.txtShutokuZaisanZanGaku2)
            .NShushiChokaGaku = HtsCommon.GetNValue(Me.txtShushiChokaGaku)
            .NJikaHyokasonGaku = HtsCommon.GetNValue(Me.txtJikaHyokasonGaku)
            .NJikaHyokaekiGaku = HtsCommon.GetNValue(Me.OwnValuationGainAmount)
            .NZaisanzangaku = HtsCommon.GetNValue(Me.txtZaisanzangaku)
            .NBokaJunshisanGaku = HtsCommon.GetNValue(Me.txtBokaJunshisanGaku)
            .NToshoChoseiZaisanzangaku = HtsCommon.GetNValue(Me.txtToshoTyoseiZaisanzangaku)
            .NRuisekiEkikinSanyuGau2 = HtsCommon.GetNValue(Me.txtRuisekiEkikinSanyuGau2)
            .NRuisekiSonkinSanyuGau2 = HtsCommon.GetNValue(Me.txtRuisekiSonkinSanyuGau2)
            ' The Kbn fields store the editor's IsOverWrite state beside its value, so the row
            ' keeps both the amount and that flag for the same item.
            .NToshoZaisanzangakuKbn = Me.txtToshoZaisanzangaku.IsOverWrite
            .NToshoZaisanzangaku = HtsCommon.GetNValue(Me.txtToshoZaisanzangaku)
            .NTokiShishutsuGaku = HtsCommon.GetNValue(Me.txtTokiShishutsuGaku)
            .NSonkiFusannyuGaku = HtsCommon.GetNValue(Me.txtSonkiFusannyuGaku)
            .NTokiYoninGaku = HtsCommon.GetNValue(Me.txtTokiYoninGaku)
            .NTokiMokutekiShishutsuGaku = HtsCommon.GetNValue(Me.txtTokiMokutekiShishutsuGaku)
            .NTokiJisshiJigyoShunyuGaku = HtsCommon.GetNValue(Me.txtTokiJisshiJigyoShunyuGaku)
            .NEkikiFusannyuGaku = HtsCommon.GetNValue(Me.txtEkikiFusannyuGaku)
            .NTokiKasanGaku = HtsCommon.GetNValue(Me.txtTokiKasanGaku)
            .NJisshiJigyoShunyuGaku = HtsCommon.GetNValue(Me.txtJisshiJigyoShunyuGaku)
            .NSashihiki = HtsCommon.GetNValue(Me.txtSashiki)
            .NTokiSonkinFusannyuGaku = HtsCommon.GetNValue(Me.txtTokiSonkiFusannyuGaku)
            .NTokiEkikinFusannyuGaku = HtsCommon.GetNValue(Me.txtTokiEkikinFusannyuGaku)
            .NKimatsuZaisanzangaku = HtsCommon.GetNValue(Me.txtKimatsuZaisanzangaku)
            .NIkoDate3 = HtsCommon.GetNValue(Me.txtIkoDate3)
            .NShisanChoboKagaku3 = HtsCommon.GetNValue(Me.txtShisanChoboKagaku3)
            .NFusaiChoboKagaku3 = HtsCommon.GetNValue(Me.txtFusaiChoboKagaku3)
            .NRiekiTsumitateGaku3 = HtsCommon.GetNValue(Me.txtRiekiTsumitateGaku3)
            .NMisaiCalcShutokuGaku = HtsCommon.GetNValue(Me.txtMisaiCalcShutokuGaku)
            .NGyoyoMisaiCalcJisshiDateFrom = HtsCommon.GetNValue(Me.txtGyoyoMisaiCalcJisshiDateFrom)
            .NGyoyoMisaiCalcJisshiDateTo = HtsCommon.GetNValue(Me.txtGyoyoMisaiCalcJisshiDateTo)
            .NGyoyoMisaiCalcShisanMisaiGaku = HtsCommon.GetNValue(Me.txtGyoyoMisaiCalcShisanMisaiGaku)
            .NGyoyoMisaiCalcShisanMisaiGakuKbn = Me.txtGyoyoMisaiCalcShisanMisaiGaku.IsOverWrite
            .NGyoyoMisaiCalcTokiShisanShutokuGaku = HtsCommon.GetNValue(Me.txtGyoyoMisaiCalcTokiShisanShutokuGaku)
            .NGyoyoMisaiCalcTokiEkikinSannyuGaku = HtsCommon.GetNValue(Me.txtGyoyoMisaiCalcTokiEkikinSannyuGaku)
            .NGyoyoMisaiCalcTokiEkikinSannyuGakuKbn = Me.txtGyoyoMisaiCalcTokiEkikinSannyuGaku.IsOverWrite
        End With
        ''追加行の情報設定
        If 0 = Me.ShinkokushoInputData.HtsB14x09Data.M_HtsB14x09.Count Then
            ' The count is checked again because only a newly created row needs adding. It is
            ' attached only after all fields are set, and an existing row 0 already belongs to the
            ' table.
            Me.ShinkokushoInputData.HtsB14x09Data.M_HtsB14x09.AddM_HtsB14x09Row(drM_HtsB14x09)
        End If
        drM_HtsB14x09 = Nothing
    End Sub

    ''' <summary>
    ''' ページ毎の保存（画面単位で必要な場合、このメソッドを実装します）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        Dim ret As Boolean
        Try
            ' With no input data loaded, nothing is collected or calculated. GetData must run
            ' before CalcControl because the calculation serializes ShinkokushoInputData as it
            ' stands.
            If (Not Me.ShinkokushoInputData Is Nothing) Then
                'コントロールからデータの取得を行う
                GetData()
                '計算コントロールの実行
                CalcControl()
            End If
        Catch ex As Exception
            ' A failure in either step is shown to the user and not rethrown, so the caller gets
            ' no exception from a failed save.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' ボタンの文言確立
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionButton()
        Try
            Dim btn As Framework.UI.JalnorexFunctionControl
            ' The shared function-key control is found on the parent form by the name
            ' "uclBaseFunction". Any lookup or cast error is caught and shown as a message.
            btn = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)
            btn.F5Enabled = True
            btn.F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ボタンの文言クリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CancellationFunctionButton()
        Dim btn As Framework.UI.JalnorexFunctionControl
        ' Unlike EstablishFunctionButton, this method has no Try block, so any error raised here
        ' goes to the caller.
        btn = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)
        With btn
            .F5KeyText = ""
            .F5Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' 計算コントロールの実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControl()
        ' The whole input data is converted to a DataSet, calculated by the gateway, and merged
        ' back by SetCalcData. The controls are not refreshed here, which keeps the page-save path
        ' free of screen updates.
        Dim sv As New Hts.UI.ServiceGateway2025.HtsB14x09CalcLogicGW
        Dim ds As New DataSet
        ds = sv.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' 計算コントロールの実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()
        Dim sv As New Hts.UI.ServiceGateway2025.HtsB14x09CalcLogicGW
        Dim ds As New DataSet
        ' Screen values are pulled in first and pushed back out by SetData afterward, so the user
        ' sees the results at once.
        GetData()
        ds = sv.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        SetData()
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' 編集モードの場合、計算項目を入力不可に設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDisabledShinyoshiki()
        ' 本画面だけの処理
        RemoveHandler DirectCast(txtGyoyoMisaiCalcShisanMisaiGaku, Control).Enter, AddressOf Me.ResultNumericEditor_Enter
        ' The Enter, Leave and OverWriteCheckedChanged handlers are removed from the two result
        ' editors, so they no longer respond to focus changes or overwrite toggles in this mode.
        RemoveHandler DirectCast(txtGyoyoMisaiCalcShisanMisaiGaku, Control).Leave, AddressOf Me.ResultNumericEditor_Leave
        RemoveHandler txtGyoyoMisaiCalcShisanMisaiGaku.OverWriteCheckedChanged, AddressOf Me.ResultNumericEditor_OverWriteCheckedChanged
        RemoveHandler DirectCast(txtGyoyoMisaiCalcTokiEkikinSannyuGaku, Control).Enter, AddressOf Me.ResultNumericEditor_Enter
        RemoveHandler DirectCast(txtGyoyoMisaiCalcTokiEkikinSannyuGaku, Control).Leave, AddressOf Me.ResultNumericEditor_Leave
        RemoveHandler txtGyoyoMisaiCalcTokiEkikinSannyuGaku.OverWriteCheckedChanged, AddressOf Me.ResultNumericEditor_OverWriteCheckedChanged
        ' 常に入力不可である項目

        Dim controlList As New List(Of String)
        ' These names are matched only in the plain numeric-editor branch below, where they get a
        ' grouped whole-number display format. Other numeric editors keep their format but are
        ' still disabled.
        With controlList
            .Add(txtBokaShisanGaku3.Name)

            .Add(txtMisaiCalcBokaShisanGaku.Name)
            .Add(txtMisaiCalcShutokuMisaiGaku.Name)
            .Add(txtRuisekiEkikinSanyuGaku3.Name)
            .Add(txtRuisekiSonkinSanyuGaku3.Name)
            .Add(txtGyoyoMisaiCalcKimatsuShutokuGaku.Name)
        End With

        Dim numResult As JalnorexResultNumericEditor = Nothing
        Dim num As JalnorexNumericEditor = Nothing
        ' Only the direct children of pnlMeisai3 are visited, so controls nested inside a child
        ' container are left unchanged.
        For Each con As Control In Me.pnlMeisai3.Controls
            ' The result-editor test comes first, so a control that matches it never reaches the
            ' plain numeric branch. Overwrite is switched off before the editor is disabled.
            If TypeOf (con) Is JalnorexResultNumericEditor Then
                numResult = CType(con, JalnorexResultNumericEditor)
                numResult.UseOverWrite = False
                UIUtil.SetEnable(numResult, False)
            ElseIf TypeOf (con) Is JalnorexNumericEditor Then
                num = CType(con, JalnorexNumericEditor)
                If controlList.Contains(con.Name) Then
                    num.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                End If
                UIUtil.SetEnable(con, False)
            ElseIf TypeOf (con) Is JalnorexLabel Then
                UIUtil.SetEnable(con, False)
            ElseIf TypeOf (con) Is JalnorexDateTimeEditor3 Then
                ' Date editors are disabled through their Enabled property directly, not through
                ' UIUtil.SetEnable.
                DirectCast(con, JalnorexDateTimeEditor3).Enabled = False
            End If
        Next

        num = Nothing
        numResult = Nothing
    End Sub

    ''' <summary>
    '''　実施期間
    ''' </summary>
    ''' <returns>True:正常　False:異常</returns>
    Private Function IsValidJisshiKikan() As Boolean
        Dim focusCtrl As JalnorexDateTimeEditor3
        Dim ValidDataFlg As Boolean = True
        Dim JisshiDateFromFlg As Boolean
        Dim JisshiDateToFlg As Boolean

        ' Both date editors have their error marks cleared before the check, so a mark left from
        ' an earlier run does not remain after the dates are corrected.
        focusCtrl = Nothing

        '実施期間(自)
        txtGyoyoMisaiCalcJisshiDateFrom.ClearError()
        '実施期間(至)
        txtGyoyoMisaiCalcJisshiDateTo.ClearError()

        ' A side counts as entered when its DBValue is not DBNull, whatever value it holds.
        JisshiDateFromFlg = (Not txtGyoyoMisaiCalcJisshiDateFrom.DBValue Is System.DBNull.Value)
        JisshiDateToFlg = (Not txtGyoyoMisaiCalcJisshiDateTo.DBValue Is System.DBNull.Value)

        ' Both dates empty is valid, and so is a pair whose From is not after its To. Equal dates
        ' pass because the comparison is strict. With only one date entered, the missing side is
        ' marked and focused. When To is earlier than From, both editors are marked and From gets
        ' focus.
        If Not (JisshiDateFromFlg) AndAlso Not (JisshiDateToFlg) Then
            ValidDataFlg = True
        ElseIf (JisshiDateFromFlg) AndAlso Not (JisshiDateToFlg) Then
            ValidDataFlg = False
            focusCtrl = txtGyoyoMisaiCalcJisshiDateTo
            txtGyoyoMisaiCalcJisshiDateTo.SetError()
        ElseIf Not (JisshiDateFromFlg) AndAlso (JisshiDateToFlg) Then
            ValidDataFlg = False
            focusCtrl = txtGyoyoMisaiCalcJisshiDateFrom
            txtGyoyoMisaiCalcJisshiDateFrom.SetError()
        Else
            '実施期間(至)<実施期間(自)
            If txtGyoyoMisaiCalcJisshiDateTo.Value < txtGyoyoMisaiCalcJisshiDateFrom.Value Then
                ValidDataFlg = False
                focusCtrl = txtGyoyoMisaiCalcJisshiDateFrom
                txtGyoyoMisaiCalcJisshiDateFrom.SetError()
                txtGyoyoMisaiCalcJisshiDateTo.SetError()
            End If
        End If

        ' Every failing branch assigns focusCtrl, so Focus is never called on Nothing. The single
        ' message key "Hts_Err_JisshiDate" covers all failure cases.
        If Not ValidDataFlg Then
            UIUtil.ShowMessage(UserContext, "Hts_Err_JisshiDate")
            focusCtrl.Focus()
        End If

        Return ValidDataFlg
    End Function
End Class
