' Handles the deduction settings page of this partial form. It moves values between the edit
' controls and the row of M_HtsC06x05x06x03 that cboJigyoYoshikiKbn selects, plus row 0 of the
' basic-info, B06x07 and B06x24 tables. nowJigyoYoshikiKbn.editRow is the shared state that names
' the row the screen currently shows. GetData writes the screen into that row and SetData reads it
' back. Changing the combo saves the old row, moves editRow and then loads the new row, while F8
' quotes, recalculates through the calc gateway and redisplays.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.WorkBook


Partial Public Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' F8キーダウン(試算)
    ''' </summary>
    Private Sub DeductionSettingsForm_F8KeyDown() Handles Me.F8KeyDown
        Try
            ' The control that has focus now is kept so that it can get focus back once the
            ' calculation and redisplay are done.
            Dim activeCtrl As Control = Me.ActiveControl
            ' Focus moves to btnAffirmation first, so the editor the user was typing in loses
            ' focus before GetData reads the screen values.
            Me.btnAffirmation.Focus()
            ' QuoteBeppyo runs ahead of CalcBeppyo. CalcBeppyo then copies the screen into the
            ' data set, calculates and redraws every control.
            QuoteBeppyo()
            CalcBeppyo()     '別表計算
            ' Focus goes back to the control captured above only after SetData has refreshed all
            ' values.
            activeCtrl.Focus()
            ' The finished message appears only when every step above succeeded. Any exception
            ' skips it and goes to the Catch.
            UIUtil.ShowMessage(UserContext, "Hts_Inf_InyoFinished", "", "", "", "", "", "")
        Catch ex As Exception
            ' HtsCommon.GetErrorMessage builds the text from the exception, and it is shown with
            ' an OK button and a hand icon.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' ロード時の処理
    ''' </summary>
    Private Sub DeductionSettingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' -1 means that no row has been shown yet. It never equals a valid SelectedIndex, so
            ' the first selection passes the equality check, and the >= 0 test skips GetData so
            ' that nothing is saved before anything is loaded.
            nowJigyoYoshikiKbn.editRow = -1
            ' editRow must already be -1 here: if filling the combo selects an item,
            ' SelectedIndexChanged runs against that starting value.
            SetCboJigyoYoshikiKbn()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事業様式区分変更時の処理
    ''' </summary>
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged

        ''前回と値が変わっていなければ処理を抜ける(初期表示時以外)
        If cboJigyoYoshikiKbn.SelectedIndex = nowJigyoYoshikiKbn.editRow Then
            ' The same guard also ends the second SelectedIndexChanged event raised when the
            ' selection is reset below.
            Exit Sub
        End If
        If PageCheck() Then
            ' When PageCheck returns True the user stays on the current row. The selection is put
            ' back to editRow, the event raised by that reset hits the equality check and exits,
            ' and no data moves.
            cboJigyoYoshikiKbn.SelectedIndex = nowJigyoYoshikiKbn.editRow
            Exit Sub
        End If
        ''正しく入力されていたら
        ''データの取得
        If nowJigyoYoshikiKbn.editRow >= 0 AndAlso isPageAfterSelect = False Then
            ' GetData runs while editRow still holds the previous index, so the screen values go
            ' into the row being left. Moving the assignment below above this call would write
            ' them into the newly selected row instead. The save is skipped when isPageAfterSelect
            ' is True.
            GetData()
        End If
        ' From here on editRow names the new row, and SetData reads that row.
        nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex
        ''日付系処理＝＞和暦系に統一する
        '【2018/05/01】Add Start
        InitDateTimeEditor3(txtHikakuJigyoNendoFrom)
        ' The six From/To period editors are set up again on every row switch, before SetData puts
        ' the new row's dates into them.
        InitDateTimeEditor3(txtHikakuJigyoNendoTo)
        InitDateTimeEditor3(txtZenJigyoNendoJigyoNendoFrom)
        InitDateTimeEditor3(txtZenJigyoNendoJigyoNendoTo)
        InitDateTimeEditor3(txtTokuteiKikanJigyoNendoFrom)
        InitDateTimeEditor3(txtTokuteiKikanJigyoNendoTo)
        ' SetData loads the newly selected row and then applies visibility for it.
        SetData()
    End Sub
    ''' <summary>
    ''' データに移し変える
    ''' </summary>
    Private Sub SetData()

        ' IsSettingData stays True for the whole fill and is cleared only after SetVisible, so
        ' code that checks the flag sees the fill as still running.
        IsSettingData = True
        ' Only this table is indexed by editRow. The other three are always read at row 0, so
        ' their values do not change with the selected form type.
        Dim dt4 As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = ShinkokushoInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03(nowJigyoYoshikiKbn.editRow)
        Dim dtB01 As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        Dim dtB06x07 As HtsB06x07Data.M_HtsB06x07Row = ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        Dim dtB06x24 As HtsB06x24Data.M_HtsB06x24Row = ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0)
        Me.txtKimatsuShihonkinGaku.DBValue = dt4.NKimatsuShihonkinGaku
        ' Employee count and the multi-stakeholder check come from the shared row-0 tables.
        ' GetData writes them back there, not into dt4.
        Me.txtKimatsuJughoinSu.DBValue = dtB06x07.NKimatsujugyoinSu
        chkMultiStakeHolderKbn.Checked = dtB06x24.MultiStakeHolderKbn
        ' TekiyoKahiKbn is a Boolean shown as the text 可 for True and 否 for False. GetData does
        ' not read it back, so it only appears on screen here.
        Me.txtTekiyoKahiKbn.DBValue = If(dt4.TekiyoKahiKbn, "可", "否")
        Me.txtKeizokuKoyoshaKyuyoGaku.DBValue = dt4.NKeizokuKoyoshaKyuyoGaku
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.DBValue = dt4.NKeizokuKoyoshaHikakkuKyuyoGaku
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DBValue = dt4.NKeizokuKoyoshaKyuyoShikyuZokaGaku
        txtKeizokuKoyoshaKyuyoShikyuZokaRate.DBValue = dt4.NKeizokuKoyoshaKyuyoShikyuZokaRate
        ' Each overridable field pairs its value with an IsOverWrite flag taken from the matching
        ' Kbn column. GetData copies both back, so the override state survives a row switch or a
        ' recalculation.
        txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite = dt4.KeizokuKoyoshaKyuyoShikyuZokaRateKbn
        Me.txtKoyoshaKyuyoGaku.DBValue = dt4.NKoyoshaKyuyoGaku
        Me.txtKoyoshaHikakkuKyuyoGaku.DBValue = dt4.NKoyoshaHikakkuKyuyoGaku
        Me.txtKoyoshaKyuyoShikyuZokaGaku.DBValue = dt4.NKoyoshaKyuyoShikyuZokaGaku
        txtKoyoshaKyuyoShikyuZokaRate.DBValue = dt4.NKoyoshaKyuyoShikyuZokaRate
        txtKoyoshaKyuyoShikyuZokaRate.IsOverWrite = dt4.KoyoshaKyuyoShikyuZokaRateKbn
        Me.txtChoseiKoyoshaKyuyoGaku.DBValue = dt4.NChoseiKoyoshaKyuyoGaku
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.DBValue = dt4.NChoseiHikakuKoyoshaKyuyoGaku
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.DBValue = dt4.NChoseiKoyoshaKyuyoShikyuZokaGaku
        Me.txtKojoNewKoyoshaKyuyoGaku.DBValue = dt4.NKojoNewKoyoshaKyuyoGaku
        Me.txtKokunaiKoyoshaKyuyoGaku.DBValue = dt4.NKokunaiKoyoshaKyuyoGaku
        Me.txtKyuyoShiharaiKinGaku.DBValue = dt4.NKyuyoShiharaiKinGaku
        Me.txtKoyoAnteiJoseiKingaku.DBValue = dt4.NKoyoAnteiJoseiKingaku
        Me.txtKoyoshaKyuyotouShikyuGaku.DBValue = dt4.NKoyoshaKyuyoShikyuGaku
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.DBValue = dt4.NChoseiKoyoshaKyuyoShikyuGaku
        Me.txtHikakuJigyoNendoFrom.DBValue = dt4.NHikakuJigyoNendoFrom
        Me.txtHikakuJigyoNendoTo.DBValue = dt4.NHikakuJigyoNendoTo
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.DBValue = dt4.NHikakuKokunaiKyuyoShikyuGakuSoto
        Me.txtHikakuKokunaiKyuyoShikyuGaku.DBValue = dt4.NHikakuKokunaiKyuyoShikyuGaku
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.DBValue = dt4.NHikakuKyuyoShiharaiKinGakuSoto
        Me.txtHikakuKyuyoShiharaiKinGaku.DBValue = dt4.NHikakuKyuyoShiharaiKinGaku
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.DBValue = dt4.NHikakuKoyoAnteiJoseiKingakuSoto
        Me.txtHikakuKoyoAnteiJoseiKingaku.DBValue = dt4.NHikakuKoyoAnteiJoseiKingaku
        ' Both month numerators come from the basic-info NJigyoNendoTsukiRoundUp, and the
        ' denominators come from dt4. GetData stores only the denominators.
        Me.txtHikakuJigyoTsukisuBunshi.DBValue = dtB01.NJigyoNendoTsukiRoundUp       '【2010/05/19】Modify
        Me.txtHikakuJigyoTsukisuBunbo.DBValue = dt4.NHikakuJigyoTsukisu       '【2010/05/19】Modify
        txtHikakuKoyoshaKyuyoGaku.DBValue = dt4.NHikakuKoyoshaKyuyoGaku
        txtHikakuKoyoshaKyuyoGaku.IsOverWrite = dt4.HikakuKoyoshaKyuyoGakuKbn
        txtKeizokuKoyoshaHikakuKyuyoGaku.DBValue = dt4.NKeizokuKoyoshaHikakuKyuyoGaku
        txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite = dt4.KeizokuKoyoshaHikakuKyuyoGakuKbn
        txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue = dt4.NTekiyoKoyoshaKyuyoShikyuGaku
        txtTekiyoKyuyoTashaShiharaiGaku.DBValue = dt4.NTekiyoKyuyoTashaShiharaiGaku
        txtTekiyoKoyoAnteiJoseiGaku.DBValue = dt4.NTekiyoKoyoAnteiJoseiGaku
        txtTekiyoSashihikiGaku.DBValue = dt4.NTekiyoSashihikiGaku
        txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = dt4.NTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        txtZenJigyoNendoJigyoNendoFrom.DBValue = dt4.NZenJigyoNendoJigyoNendoFrom
        txtZenJigyoNendoJigyoNendoTo.DBValue = dt4.NZenJigyoNendoJigyoNendoTo
        txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue = dt4.NZenJigyoNendoKoyoshaKyuyoShikyuGaku
        txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue = dt4.NZenJigyoNendoKyuyoTashaShiharaiGaku
        txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue = dt4.NZenJigyoNendoKoyoAnteiJoseiGaku
        txtZenJigyoNendoSashihikiGaku.DBValue = dt4.NZenJigyoNendoSashihikiGaku
        txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = dt4.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = dt4.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn
        txtTokuteiKikanJigyoNendoFrom.DBValue = dt4.NTokuteiKikanJigyoNendoFrom
        txtTokuteiKikanJigyoNendoTo.DBValue = dt4.NTokuteiKikanJigyoNendoTo
        txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue = dt4.NTokuteiKoyoshaKyuyoShikyuGaku
        txtTokuteiKyuyoTashaShiharaiGaku.DBValue = dt4.NTokuteiKyuyoTashaShiharaiGaku
        txtTokuteiKoyoAnteiJoseiGaku.DBValue = dt4.NTokuteiKoyoAnteiJoseiGaku
        txtTokuteiSashihikiGaku.DBValue = dt4.NTokuteiSashihikiGaku
        txtTokuteiKikanJigyoNendoTsukisuBunshi.DBValue = dtB01.NJigyoNendoTsukiRoundUp       '【2010/05/19】Modify
        txtTokuteiKikanJigyoNendoTsukisuBunbo.DBValue = dt4.NTokuteiKikanJigyoNendoTsukisu    '【2010/05/19】Modify
        txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = dt4.NTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku
        ' The worker-dispatch fields are filled here, but GetData does not copy them back, so
        ' after CalcBeppyo they show whatever the calculation left in the data set.
        txtRodoshaHakenHoshuKyuyogaku.DBValue = dt4.NRodoshaHakenHoshuKyuyogaku
        txtRodoshaHakenHoshuKyuyogakuTotal.DBValue = dt4.NRodoshaHakenHoshuKyuyogakuTotal
        txtRodoshaHakenHakensakiShiharaiKingakuTotal.DBValue = dt4.NRodoshaHakenHakensakiShiharaiKingakuTotal
        txtRodoshaHakenShogaku.DBValue = dt4.NRodoshaHakenShogaku
        txtRodoshaHakenKojogaku.DBValue = dt4.NRodoshaHakenKojogaku
        txtHikazeiShotokukazeiJigyogaku.DBValue = dt4.NHikazeiShotokukazeiJigyogaku
        txtHikazeiShunyukazeiJigyogaku.DBValue = dt4.NHikazeiShunyukazeiJigyogaku
        txtHikazeiKojogaku.DBValue = dt4.NHikazeiKojogaku
        txtHikazeiKojogaku.IsOverWrite = dt4.HikazeiKojogakuKbn
        txtHikazeiShotokukazeiJyugyoshasu.DBValue = dt4.NHikazeiShotokukazeiJyugyoshasu
        txtHikazeiShunyukazeiJyugyoshasu.DBValue = dt4.NHikazeiShunyukazeiJyugyoshasu
        txtHikazeiJyugyoshasu.DBValue = dt4.NHikazeiJyugyoshasu
        txtHoshuKyuyoGaku.DBValue = dt4.NHoshuKyuyoGaku
        txtKoyoAnteiKoyoAnteiKojogaku.DBValue = dt4.NKoyoAnteiKoyoAnteiKojogaku
        txtKoyoAnteiKojogakuChoseiRateBunshi.DBValue = dt4.NKoyoAnteiKojogakuChoseiRateBunshi
        txtKoyoAnteiKojogakuChoseiRateBunbo.DBValue = dt4.NKoyoAnteiKojogakuChoseiRateBunbo
        txtFukakachiKojogaku.DBValue = dt4.NFukakachiKojogaku
        txtFukakachiKojogaku.IsOverWrite = dt4.FukakachiKojogakuKbn
        ' SetVisible runs after every value is in place and before the flag is lowered.
        SetVisible()
        IsSettingData = False

    End Sub
    ''' <summary>
    ''' データセットに戻す
    ''' </summary>
    Private Sub GetData()
        Dim dt4 As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = ShinkokushoInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03(nowJigyoYoshikiKbn.editRow)
        Dim dtB06x07 As HtsB06x07Data.M_HtsB06x07Row = ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        Dim dtB06x24 As HtsB06x24Data.M_HtsB06x24Row = ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0)
        ' The capital amount is written back only when isHojinKojinRendoKbn is False. Otherwise
        ' the row keeps its stored value and whatever the screen shows is dropped.
        If isHojinKojinRendoKbn = False Then
            dt4.NKimatsuShihonkinGaku = Me.txtKimatsuShihonkinGaku.DBValue
        End If
        ' Two assignments share this line, and both go to row 0 of the shared tables.
        dtB06x07.NKimatsujugyoinSu = Me.txtKimatsuJughoinSu.DBValue : dtB06x24.MultiStakeHolderKbn = chkMultiStakeHolderKbn.Checked
        ' GetData copies only a subset of the fields SetData shows. Totals and differences such as
        ' KeizokuKoyoshaKyuyoGaku, TekiyoSashihikiGaku and the Zen and Tokutei Sashihiki amounts
        ' are not written back here.
        dt4.NKeizokuKoyoshaKyuyoShikyuZokaRate = txtKeizokuKoyoshaKyuyoShikyuZokaRate.DBValue
        dt4.KeizokuKoyoshaKyuyoShikyuZokaRateKbn = txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite
        dt4.NKoyoshaKyuyoShikyuZokaRate = txtKoyoshaKyuyoShikyuZokaRate.DBValue
        dt4.KoyoshaKyuyoShikyuZokaRateKbn = txtKoyoshaKyuyoShikyuZokaRate.IsOverWrite
        dt4.NKokunaiKoyoshaKyuyoGaku = Me.txtKokunaiKoyoshaKyuyoGaku.DBValue
        dt4.NKyuyoShiharaiKinGaku = Me.txtKyuyoShiharaiKinGaku.DBValue
        dt4.NKoyoAnteiJoseiKingaku = Me.txtKoyoAnteiJoseiKingaku.DBValue
        dt4.NHikakuJigyoNendoFrom = Me.txtHikakuJigyoNendoFrom.DBValue
        dt4.NHikakuJigyoNendoTo = Me.txtHikakuJigyoNendoTo.DBValue
        dt4.NHikakuKokunaiKyuyoShikyuGakuSoto = Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.DBValue
        dt4.NHikakuKokunaiKyuyoShikyuGaku = Me.txtHikakuKokunaiKyuyoShikyuGaku.DBValue
        dt4.NHikakuKyuyoShiharaiKinGakuSoto = Me.txtHikakuKyuyoShiharaiKinGakuSoto.DBValue
        dt4.NHikakuKyuyoShiharaiKinGaku = Me.txtHikakuKyuyoShiharaiKinGaku.DBValue
        dt4.NHikakuKoyoAnteiJoseiKingakuSoto = Me.txtHikakuKoyoAnteiJoseiKingakuSoto.DBValue
        dt4.NHikakuKoyoAnteiJoseiKingaku = Me.txtHikakuKoyoAnteiJoseiKingaku.DBValue
        ' Only the denominator of the month ratio is stored. The numerator always comes again from
        ' basic info in SetData.
        dt4.NHikakuJigyoTsukisu = Me.txtHikakuJigyoTsukisuBunbo.DBValue       '【2010/05/19】Modify
        dt4.NHikakuKoyoshaKyuyoGaku = txtHikakuKoyoshaKyuyoGaku.DBValue
        dt4.HikakuKoyoshaKyuyoGakuKbn = txtHikakuKoyoshaKyuyoGaku.IsOverWrite
        dt4.NKeizokuKoyoshaHikakuKyuyoGaku = txtKeizokuKoyoshaHikakuKyuyoGaku.DBValue
        dt4.KeizokuKoyoshaHikakuKyuyoGakuKbn = txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite
        dt4.NTekiyoKoyoshaKyuyoShikyuGaku = Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue
        dt4.NTekiyoKyuyoTashaShiharaiGaku = Me.txtTekiyoKyuyoTashaShiharaiGaku.DBValue
        dt4.NTekiyoKoyoAnteiJoseiGaku = Me.txtTekiyoKoyoAnteiJoseiGaku.DBValue
        dt4.NZenJigyoNendoJigyoNendoFrom = Me.txtZenJigyoNendoJigyoNendoFrom.DBValue
        dt4.NZenJigyoNendoJigyoNendoTo = Me.txtZenJigyoNendoJigyoNendoTo.DBValue
        dt4.NZenJigyoNendoKoyoshaKyuyoShikyuGaku = Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue
        dt4.NZenJigyoNendoKyuyoTashaShiharaiGaku = Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue
        dt4.NZenJigyoNendoKoyoAnteiJoseiGaku = Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue
        dt4.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku = Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue
        dt4.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite
        dt4.NTokuteiKikanJigyoNendoFrom = Me.txtTokuteiKikanJigyoNendoFrom.DBValue
        dt4.NTokuteiKikanJigyoNendoTo = Me.txtTokuteiKikanJigyoNendoTo.DBValue
        dt4.NTokuteiKoyoshaKyuyoShikyuGaku = Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue
        dt4.NTokuteiKyuyoTashaShiharaiGaku = Me.txtTokuteiKyuyoTashaShiharaiGaku.DBValue
        dt4.NTokuteiKoyoAnteiJoseiGaku = Me.txtTokuteiKoyoAnteiJoseiGaku.DBValue
        dt4.NTokuteiKikanJigyoNendoTsukisu = Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.DBValue

        ' The non-taxable business amounts, head counts and deduction, along with its override
        ' flag, are stored in the same row as the other inputs.
        dt4.NHikazeiShotokukazeiJigyogaku = Me.txtHikazeiShotokukazeiJigyogaku.DBValue
        dt4.NHikazeiShunyukazeiJigyogaku = Me.txtHikazeiShunyukazeiJigyogaku.DBValue
        dt4.NHikazeiKojogaku = txtHikazeiKojogaku.DBValue
        dt4.HikazeiKojogakuKbn = txtHikazeiKojogaku.IsOverWrite
        dt4.NHikazeiShotokukazeiJyugyoshasu = txtHikazeiShotokukazeiJyugyoshasu.DBValue
        dt4.NHikazeiShunyukazeiJyugyoshasu = txtHikazeiShunyukazeiJyugyoshasu.DBValue
        dt4.NHikazeiJyugyoshasu = txtHikazeiJyugyoshasu.DBValue

        ' The override flag is copied together with the amount, so CalcBeppyo receives both.
        dt4.NFukakachiKojogaku = txtFukakachiKojogaku.DBValue
        dt4.FukakachiKojogakuKbn = txtFukakachiKojogaku.IsOverWrite
    End Sub

    ''' <summary>
    ''' 制御データのみ計算する
    ''' </summary>
    Private Sub CalcControl()
        ' Unlike CalcBeppyo, this calls neither GetData nor SetData. It calculates from the data
        ' set as it already stands and leaves the controls unchanged, so a caller that needs
        ' screen edits included must run GetData first.
        Dim ds As DataSet
        Dim Calc As New HtsC06x05x06x03CalcLogicGW
        ' The whole ShinkokushoInputData is turned into a DataSet for the gateway, and SetCalcData
        ' merges the returned results back into it.
        ds = Calc.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ' The returned DataSet is disposed only after its results have been merged.
        ds.Dispose()
        ds = Nothing

    End Sub
    ''' <summary>
    ''' 別表の計算処理
    ''' </summary>
    Private Sub CalcBeppyo()


        ' GetData must come first so that the calculation sees the current screen values and
        ' override flags. Without it, those edits would be left out and then replaced by SetData
        ' at the end.
        GetData() 'データセットに画面上の値を格納する

        Dim ds As DataSet
        Dim Calc As New HtsC06x05x06x03CalcLogicGW
        ds = Calc.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        ' Computed values are merged into the same ShinkokushoInputData that the screen reads
        ' from.
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ds.Dispose()
        ds = Nothing
        ' SetData redisplays row editRow with the computed values and applies the override flags
        ' and visibility again.
        SetData()

    End Sub

End Class
