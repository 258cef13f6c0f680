' Copies a tax schedule's values between the screen controls and row 0 of three data tables held
' in ShinkokushoInputData, and runs calculations through a gateway. SetData fills the controls
' from the rows. GetData writes the editable subset back into the rows. CalcBeppyo chains GetData,
' the gateway calculation and SetData, so the rows, not the controls, are the shared state each
' step reads and writes. DateErrorCheck validates a pair of from/to date editors and reports
' whether input was rejected.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x07
    Inherits frmHtsTreePageBase


#Region "宣言"
#End Region

#Region "データ設定"
    ''' <summary>
    ''' 画面に値を設定する
    ''' </summary>
    Private Sub SetData()
        ' The IsSettingData flag stays True across every assignment below and is cleared only at
        ' the end of the method, so it marks that the controls are being filled by code rather
        ' than edited by the user.
        IsSettingData = True

        ' Each table must hold at least one row, because index 0 is read without a count check.
        ' Row 0 of each table is the single record this screen edits.
        Dim hts_b0607 As HtsB06x07Data.M_HtsB06x07Row = Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        Dim hts_b0609 As HtsB06x09Data.M_HtsB06x09Row = Me.ShinkokushoInputData.HtsB06x09Data.M_HtsB06x09(0)
        Dim hts_basicInfo As HtsBasicInfoData.M_HtsBasicInfoRow = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        ' The checkbox is set first because its state is read further down to decide what the
        ' applicability text shows.
        Me.chkSetsuritsuJigyonendoKbn.Checked = hts_b0609.SetsuritsuJigyonendoKbn

        Me.txtKeizokuKoyoKyuyoShikyuGaku.DBValue = hts_b0607.NKeizokuKoyoKyuyoShikyuGaku
        Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.DBValue = hts_b0607.NKeizokuKoyoHikakuKyuyoShikyuGaku
        Me.txtKimatsuShihonkinGaku.DBValue = hts_b0607.NKimatsuShihonkinGaku
        Me.txtKimatsujugyoinSu.DBValue = hts_b0607.NKimatsujugyoinSu
        Me.txtKeizokuKoyoZokaRate.DBValue = hts_b0607.NKeizokuKoyoZokaRate
        ' Each value that can be overwritten is paired with its Kbn flag, which sets the control's
        ' IsOverWrite state next to its value.
        Me.txtKeizokuKoyoZokaRate.IsOverWrite = hts_b0607.KeizokuKoyoZokaRateKbn

        ' Boolean judgement flags are shown as text: False becomes "非該当" (not applicable) and True
        ' becomes "該当" (applicable). GetData does not read these text controls back.
        If hts_b0607.KeizokuKoyoTekiyoYoken2 = False Then
            Me.txtKeizokuKoyoTekiyoYoken2.DBValue = "非該当"
        Else
            Me.txtKeizokuKoyoTekiyoYoken2.DBValue = "該当"
        End If

        If hts_b0607.KeizokuKoyoTekiyoYoken3 = False Then
            Me.txtKeizokuKoyoTekiyoYoken3.DBValue = "非該当"
        Else
            Me.txtKeizokuKoyoTekiyoYoken3.DBValue = "該当"
        End If
        If hts_b0607.SangyoKyosoSpecialKojoHantei1 = False Then
            Me.txtSangyoKyosoSpecialKojoHantei1.DBValue = "非該当"
        Else
            Me.txtSangyoKyosoSpecialKojoHantei1.DBValue = "該当"
        End If

        ' This amount comes from the basic info row, not the B06x07 row. GetData writes it back
        ' there, so an edit here changes the shared basic info record.
        Me.txtKokunaiSetsubiToshiGaku.DBValue = hts_basicInfo.NKokunaiSetsubiToshiGaku
        Me.txtTokiShokyakuSogaku.DBValue = hts_b0607.NTokiShokyakuSogaku


        If hts_b0607.TokuteizeigakuKojoKiteiTekiyoHantei = False Then
            Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.DBValue = "非該当"
        Else
            Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.DBValue = "該当"
        End If


        If hts_b0607.KokunaisetsubiTekiyoYoken = False Then
            Me.txtKokunaisetsubiTekiyoYoken.DBValue = "非該当"
        Else
            Me.txtKokunaisetsubiTekiyoYoken.DBValue = "該当"
        End If


        If hts_b0607.SangyoKyosoSpecialKojoHantei2 = False Then
            Me.txtSangyoKyosoSpecialKojoHantei2.DBValue = "非該当"
        Else
            Me.txtSangyoKyosoSpecialKojoHantei2.DBValue = "該当"
        End If

        Me.txtKijunShotokuKingakuBunshi.DBValue = hts_b0607.NKijunShotokuKingakuBunshi
        ' The numerator, denominator and result each carry their own overwrite flag, so any one of
        ' the three can be overwritten on its own.
        Me.txtKijunShotokuKingakuBunshi.IsOverWrite = hts_b0607.KijunShotokuKingakuBunshiKbn
        Me.txtKijunShotokuKingakuBunbo.DBValue = hts_b0607.NKijunShotokuKingakuBunbo
        Me.txtKijunShotokuKingakuBunbo.IsOverWrite = hts_b0607.KijunShotokuKingakuBunboKbn
        Me.txtKijunShotokuKingaku.DBValue = hts_b0607.NKijunShotokuKingaku
        Me.txtKijunShotokuKingaku.IsOverWrite = hts_b0607.KijunShotokuKingakuKbn
        Me.txtZenJigyonendoKijunShotokuKingakuKei.DBValue = hts_b0607.NZenJigyonendoKijunShotokuKingakuKei

        ' When the checkbox is checked, the text is blanked whatever the stored flag holds. Only
        ' an unchecked box shows applicable or not applicable.
        If Me.chkSetsuritsuJigyonendoKbn.Checked = False Then
            If hts_b0607.ShotokuKingakuTekiyoYoken = False Then
                Me.txtShotokuKingakuTekiyoYoken.DBValue = "非該当"
            Else
                Me.txtShotokuKingakuTekiyoYoken.DBValue = "該当"
            End If
        Else
            Me.txtShotokuKingakuTekiyoYoken.DBValue = ""
        End If
        Me.txtZenJigyoNendoJigyoNendoFrom.DBValue = hts_b0607.NZenJigyoNendoJigyoNendoFrom
        Me.txtZenJigyoNendoJigyoNendoTo.DBValue = hts_b0607.NZenJigyoNendoJigyoNendoTo
        Me.txtTokuteiKikanJigyoNendoFrom.DBValue = hts_b0607.NTokuteiKikanJigyoNendoFrom
        Me.txtTokuteiKikanJigyoNendoTo.DBValue = hts_b0607.NTokuteiKikanJigyoNendoTo
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue = hts_b0607.NTekiyoKoyoshaKyuyoShikyuGaku
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue = hts_b0607.NZenJigyoNendoKoyoshaKyuyoShikyuGaku
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue = hts_b0607.NTokuteiKoyoshaKyuyoShikyuGaku
        Me.txtTekiyoKyuyoTashaShiharaiGaku.DBValue = hts_b0607.NTekiyoKyuyoTashaShiharaiGaku
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue = hts_b0607.NZenJigyoNendoKyuyoTashaShiharaiGaku
        Me.txtTokuteiKyuyoTashaShiharaiGaku.DBValue = hts_b0607.NTokuteiKyuyoTashaShiharaiGaku
        Me.txtTekiyoKoyoAnteiJoseiGaku.DBValue = hts_b0607.NTekiyoKoyoAnteiJoseiGaku
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue = hts_b0607.NZenJigyoNendoKoyoAnteiJoseiGaku
        Me.txtTokuteiKoyoAnteiJoseiGaku.DBValue = hts_b0607.NTokuteiKoyoAnteiJoseiGaku
        Me.txtTekiyoSashihikiGaku.DBValue = hts_b0607.NTekiyoSashihikiGaku
        Me.txtZenJigyoNendoSashihikiGaku.DBValue = hts_b0607.NZenJigyoNendoSashihikiGaku
        Me.txtTokuteiSashihikiGaku.DBValue = hts_b0607.NTokuteiSashihikiGaku
        ' The month count is taken from the basic info row's rounded-up value and is display only.
        ' GetData does not write it back.
        Me.txtJigyoNendoTsukisuBunshi.DBValue = hts_basicInfo.JigyoNendoTsukiRoundUp
        Me.txtTokuteiKikanJigyoNendoTsukisu.DBValue = hts_b0607.NTokuteiKikanJigyoNendoTsukisu

        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = hts_b0607.NTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku

        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = hts_b0607.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = hts_b0607.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn

        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = hts_b0607.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku
        Me.txtSonEkiGenkaShokyakuhi.DBValue = hts_b0607.NSonEkiGenkaShokyakuhi
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.DBValue = hts_b0607.NTokubetsuShokyakuJumbikinTsumitateGaku
        Me.txtGenkaShokyakuhiTotal.DBValue = hts_b0607.NGenkaShokyakuhiTotal

        ' The flag is cleared only after the last control is set.
        IsSettingData = False
    End Sub
#End Region

#Region "データ取得"
    ''' <summary>
    ''' 画面から値を取得しデータセットに設定する
    ''' </summary>
    Private Sub GetData()
        ' Only part of what SetData shows is copied back. The judgement texts, the difference
        ' amounts, the depreciation total and the first few amounts are not copied, so edits to
        ' those controls never reach the rows.
        Dim hts_b0607 As HtsB06x07Data.M_HtsB06x07Row = Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        Dim hts_b0609 As HtsB06x09Data.M_HtsB06x09Row = Me.ShinkokushoInputData.HtsB06x09Data.M_HtsB06x09(0)
        Dim hts_basicInfo As HtsBasicInfoData.M_HtsBasicInfoRow = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

        ' The checkbox belongs to the B06x09 table, a different table from most fields on this
        ' screen.
        hts_b0609.SetsuritsuJigyonendoKbn = Me.chkSetsuritsuJigyonendoKbn.Checked

        hts_b0607.NKimatsujugyoinSu = Me.txtKimatsujugyoinSu.DBValue
        hts_b0607.NKeizokuKoyoZokaRate = Me.txtKeizokuKoyoZokaRate.DBValue
        ' The overwrite state is saved next to the rate value so that SetData can restore both
        ' together.
        hts_b0607.NKeizokuKoyoZokaRateKbn = Me.txtKeizokuKoyoZokaRate.IsOverWrite

        hts_basicInfo.NKokunaiSetsubiToshiGaku = Me.txtKokunaiSetsubiToshiGaku.DBValue

        hts_b0607.NKijunShotokuKingakuBunshi = Me.txtKijunShotokuKingakuBunshi.DBValue
        hts_b0607.KijunShotokuKingakuBunshiKbn = Me.txtKijunShotokuKingakuBunshi.IsOverWrite
        hts_b0607.NKijunShotokuKingakuBunbo = Me.txtKijunShotokuKingakuBunbo.DBValue
        hts_b0607.KijunShotokuKingakuBunboKbn = Me.txtKijunShotokuKingakuBunbo.IsOverWrite
        hts_b0607.NKijunShotokuKingaku = Me.txtKijunShotokuKingaku.DBValue
        hts_b0607.KijunShotokuKingakuKbn = Me.txtKijunShotokuKingaku.IsOverWrite
        hts_b0607.NZenJigyonendoKijunShotokuKingakuKei = Me.txtZenJigyonendoKijunShotokuKingakuKei.DBValue
        hts_b0607.NZenJigyoNendoJigyoNendoFrom = Me.txtZenJigyoNendoJigyoNendoFrom.DBValue
        hts_b0607.NZenJigyoNendoJigyoNendoTo = Me.txtZenJigyoNendoJigyoNendoTo.DBValue
        hts_b0607.NTokuteiKikanJigyoNendoFrom = Me.txtTokuteiKikanJigyoNendoFrom.DBValue
        hts_b0607.NTokuteiKikanJigyoNendoTo = Me.txtTokuteiKikanJigyoNendoTo.DBValue
        hts_b0607.NTekiyoKoyoshaKyuyoShikyuGaku = Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue
        hts_b0607.NZenJigyoNendoKoyoshaKyuyoShikyuGaku = Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue
        hts_b0607.NTokuteiKoyoshaKyuyoShikyuGaku = Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue
        hts_b0607.NTekiyoKyuyoTashaShiharaiGaku = Me.txtTekiyoKyuyoTashaShiharaiGaku.DBValue
        hts_b0607.NZenJigyoNendoKyuyoTashaShiharaiGaku = Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue
        hts_b0607.NTokuteiKyuyoTashaShiharaiGaku = Me.txtTokuteiKyuyoTashaShiharaiGaku.DBValue
        hts_b0607.NTekiyoKoyoAnteiJoseiGaku = Me.txtTekiyoKoyoAnteiJoseiGaku.DBValue
        hts_b0607.NZenJigyoNendoKoyoAnteiJoseiGaku = Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue
        hts_b0607.NTokuteiKoyoAnteiJoseiGaku = Me.txtTokuteiKoyoAnteiJoseiGaku.DBValue
        ' The month count for the specified period is saved. The fiscal-year month count shown
        ' beside it is not.
        hts_b0607.NTokuteiKikanJigyoNendoTsukisu = Me.txtTokuteiKikanJigyoNendoTsukisu.DBValue
        hts_b0607.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku = Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue
        hts_b0607.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite
        hts_b0607.NSonEkiGenkaShokyakuhi = Me.txtSonEkiGenkaShokyakuhi.DBValue
        hts_b0607.NTokubetsuShokyakuJumbikinTsumitateGaku = Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.DBValue

    End Sub
#End Region

#Region "計算制御"
    ''' <summary>
    ''' 計算制御処理を行う
    ''' </summary>
    Private Sub CalcControl()
        ' The whole input data is turned into a DataSet and sent with UserContext to the gateway's
        ' CalcControl. The returned DataSet is merged back into ShinkokushoInputData. Unlike
        ' CalcBeppyo, this neither reads the screen first nor refreshes the controls afterward.
        Dim ds = New HtsB06x07CalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        ' The returned DataSet is disposed only after SetCalcData has copied its values into the
        ' input data.
        ds.Dispose()
        ds = Nothing
    End Sub
#End Region

#Region "別表計算処理"
    ''' <summary>
    ''' 別表の計算処理
    ''' </summary>
    Private Sub CalcBeppyo()
        ' GetData runs first so the calculation sees the user's current edits. Without it, the
        ' gateway would calculate from the values the rows held before the edits.
        GetData()

        Dim ds = New HtsB06x07CalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        ds.Dispose()
        ds = Nothing

        ' SetData runs last so the controls show the calculated results. It also restores the
        ' overwrite flags and the judgement texts from the updated rows.
        SetData()
    End Sub
#End Region

#Region "ナビゲーション制御"
    ''' <summary>
    ''' ナビゲーション制御処理
    ''' </summary>
    Private Sub EnabledFunction()
        ' The F5 key is relabelled as the overwrite toggle and enabled. The Nothing guard skips
        ' this when no function bar is attached.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        End If
    End Sub
    Private Sub DisabledFunction()
        If Not IsNothing(UclBaseFunction) Then
            ' Clearing the label and disabling F5 reverses EnabledFunction.
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        End If
    End Sub
#End Region

#Region "入力チェック"
    ''' <summary>
    ''' Returns True when the pair is rejected, after it marks the faulty editor, shows the
    ''' Hts_Err_Date message and moves focus. It returns False otherwise. If only one date is
    ''' filled, the empty one is marked and focused.
    ''' </summary>
    Private Function DateErrorCheck(ByVal fromDate As JalnorexDateTimeEditor3, ByVal toDate As JalnorexDateTimeEditor3) As Boolean
        If fromDate.DBValue Is DBNull.Value AndAlso toDate.DBValue IsNot DBNull.Value Then
            fromDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        ElseIf toDate.DBValue Is DBNull.Value AndAlso fromDate.DBValue IsNot DBNull.Value Then
            toDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            toDate.Focus()
            Return True
        End If
        ' This comparison is reached only when both dates are filled or both are empty. For
        ' example, if the from date is one day after the to date, both editors are marked and
        ' focus goes to the from date.
        If toDate.Value < fromDate.Value Then
            fromDate.SetError()
            toDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        End If
        ' Returning False means the pair passed every check and no message was shown.
        Return False
    End Function
#End Region

End Class
