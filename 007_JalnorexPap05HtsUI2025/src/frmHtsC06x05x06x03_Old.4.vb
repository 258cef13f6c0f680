' Moves one form's data between the in-memory filing data and this screen's controls, and runs the
' server-side calculation for it. SetData copies the row chosen by NowJigyoYoshikiKbn.editRow,
' plus the first rows of the B06x07, B06x24 and basic-info tables, into the controls and then
' calls SetVisible. GetData copies only the editable subset back into the same rows. CalcBeppyo
' chains GetData, a gateway CalcBeppyo call on the whole filing, a merge with
' HtsCommon.SetCalcData and SetData to redisplay. CalcControl runs the gateway's CalcControl the
' same way but neither reads nor refreshes the controls.
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Screen
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Gsk.Data

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x05x06x03_Old
    Inherits frmHtsTreePageBase
#Region "画面項目制御"

    ''' <summary>
    ''' Fills every control from the data rows. Existing control contents are replaced, so any
    ''' unsaved edit still sitting in a control is lost unless GetData ran first, as CalcBeppyo
    ''' does.
    ''' </summary>
    Private Sub SetData()

        ' IsSettingData stays True for the whole copy, including the SetVisible call at the end,
        ' and returns to False only after the last step.
        IsSettingData = True


        ' The screen's own row is picked by NowJigyoYoshikiKbn.editRow, not fixed at 0. GetData
        ' indexes the same way, so both methods must see the same editRow for values to land back
        ' in the row they came from.
        Dim htsC06x05x06x03Row As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = Me.ShinkokushoInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03(NowJigyoYoshikiKbn.editRow)
        ' The employee count and the stakeholder flag live in the first rows of the B06x07 and
        ' B06x24 tables rather than in this screen's row, so edits made here change those tables
        ' directly.
        Dim htsB06x07Row As HtsB06x07Data.M_HtsB06x07Row = Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        Dim htsB06x24Row As HtsB06x24Data.M_HtsB06x24Row = Me.ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0)

        ' The basic-info row is only read. Its rounded-up month count feeds both numerator
        ' controls below, and GetData never writes that value back.
        Dim htsC06x05x06x03BasicRow As HtsBasicInfoData.M_HtsBasicInfoRow = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        'ヘッダー項目

        '期末資本金額
        Me.txtKimatsuShihonkinGaku.DBValue = htsC06x05x06x03Row.NKimatsuShihonkinGaku

        '期末従業員数
        Me.txtKimatsuJughoinSu.DBValue = htsB06x07Row.NKimatsujugyoinSu

        '複数の利害関係者の参画有無
        Me.chkMultiStakeHolderKbn.Checked = htsB06x24Row.MultiStakeHolderKbn

        '適用可否
        Me.txtTekiyoKahiKbn.DBValue = If(htsC06x05x06x03Row.TekiyoKahiKbn, "可", "否")


        '継続雇用者給与等支給額（当期分）
        Me.txtKeizokuKoyoshaKyuyoGaku.DBValue = htsC06x05x06x03Row.NKeizokuKoyoshaKyuyoGaku

        '継続雇用者比較給与等支給額（前期分）
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.DBValue = htsC06x05x06x03Row.NKeizokuKoyoshaHikakkuKyuyoGaku

        '継続雇用者給与等支給額増加額
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DBValue = htsC06x05x06x03Row.NKeizokuKoyoshaKyuyoShikyuZokaGaku

        '継続雇用者給与等支給額増加割合
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.DBValue = htsC06x05x06x03Row.NKeizokuKoyoshaKyuyoShikyuZokaRate
        ' The override flag travels with the value. GetData copies IsOverWrite back into the same
        ' Kbn column, so the state survives a calculation round trip.
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite = htsC06x05x06x03Row.KeizokuKoyoshaKyuyoShikyuZokaRateKbn

        '雇用者給与等支給額（当期分）
        Me.txtKoyoshaKyuyoGaku.DBValue = htsC06x05x06x03Row.NKoyoshaKyuyoGaku

        '雇用者比較給与等支給額（前期分）
        Me.txtKoyoshaHikakkuKyuyoGaku.DBValue = htsC06x05x06x03Row.NKoyoshaHikakkuKyuyoGaku

        '雇用者給与等支給額増加額
        Me.txtKoyoshaKyuyoShikyuZokaGaku.DBValue = htsC06x05x06x03Row.NKoyoshaKyuyoShikyuZokaGaku

        '調整雇用者給与等支給額（当期分）
        Me.txtChoseiKoyoshaKyuyoGaku.DBValue = htsC06x05x06x03Row.NChoseiKoyoshaKyuyoGaku

        '調整比較雇用者給与等支給額（前期分）
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.DBValue = htsC06x05x06x03Row.NChoseiHikakuKoyoshaKyuyoGaku

        '調整雇用者給与等支給額増加額
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.DBValue = htsC06x05x06x03Row.NChoseiKoyoshaKyuyoShikyuZokaGaku

        '雇用者給与等支給増加額から控除する新規雇用者給与等支給額
        Me.txtKojoNewKoyoshaKyuyoGaku.DBValue = htsC06x05x06x03Row.NKojoNewKoyoshaKyuyoGaku

        '国内雇用者に対する給与等支給額
        Me.txtKokunaiKoyoshaKyuyoGaku.DBValue = htsC06x05x06x03Row.NKokunaiKoyoshaKyuyoGaku

        '給与等支払額
        Me.txtKyuyoShiharaiKinGaku.DBValue = htsC06x05x06x03Row.NKyuyoShiharaiKinGaku

        '雇用安定助成金額
        Me.txtKoyoAnteiJoseiKingaku.DBValue = htsC06x05x06x03Row.NKoyoAnteiJoseiKingaku

        '雇用者給与等支給額（当期分）
        Me.txtKoyoshaKyuyotouShikyuGaku.DBValue = htsC06x05x06x03Row.NKoyoshaKyuyoShikyuGaku

        '調整雇用者給与等支給額（当期分）
        Me.txtChoseiKoyoshaKyuyoShikyuGaku.DBValue = htsC06x05x06x03Row.NChoseiKoyoshaKyuyoShikyuGaku


        '比較事業年度（当期開始）
        Me.txtHikakuJigyoNendoFrom.DBValue = htsC06x05x06x03Row.NHikakuJigyoNendoFrom

        '比較事業年度（当期終了）
        Me.txtHikakuJigyoNendoTo.DBValue = htsC06x05x06x03Row.NHikakuJigyoNendoTo

        '国内事業所の国内雇用者に対する給与等支給額
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.DBValue = htsC06x05x06x03Row.NHikakuKokunaiKyuyoShikyuGakuSoto

        '国内雇用者に対する給与等支給額
        Me.txtHikakuKokunaiKyuyoShikyuGaku.DBValue = htsC06x05x06x03Row.NHikakuKokunaiKyuyoShikyuGaku

        '国内雇用者に対する給与等支給額のうち給与等支払額とみなされる金額
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.DBValue = htsC06x05x06x03Row.NHikakuKyuyoShiharaiKinGakuSoto

        '給与等支払額
        Me.txtHikakuKyuyoShiharaiKinGaku.DBValue = htsC06x05x06x03Row.NHikakuKyuyoShiharaiKinGaku

        '国内事業所の雇用安定助成金額
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.DBValue = htsC06x05x06x03Row.NHikakuKoyoAnteiJoseiKingakuSoto

        '雇用安定助成金額
        Me.txtHikakuKoyoAnteiJoseiKingaku.DBValue = htsC06x05x06x03Row.NHikakuKoyoAnteiJoseiKingaku

        '事業年度が1年に満たない場合の計算式の月数　分子（切り上げ）
        Me.txtHikakuJigyoTsukisuBunshi.DBValue = htsC06x05x06x03BasicRow.NJigyoNendoTsukiRoundUp

        '事業年度が1年に満たない場合の計算式の月数　分母（この計算式において、事業年度が１年に満たない事業年度の月数を計上する）
        Me.txtHikakuJigyoTsukisuBunbo.DBValue = htsC06x05x06x03Row.NHikakuJigyoTsukisu

        '比較雇用者給与等支給額
        Me.txtHikakuKoyoshaKyuyoGaku.DBValue = htsC06x05x06x03Row.NHikakuKoyoshaKyuyoGaku
        ' Same value-plus-flag pairing as the increase rate, stored in HikakuKoyoshaKyuyoGakuKbn
        ' and returned by GetData.
        Me.txtHikakuKoyoshaKyuyoGaku.IsOverWrite = htsC06x05x06x03Row.HikakuKoyoshaKyuyoGakuKbn

        '継続雇用者比較給与等支給額
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.DBValue = htsC06x05x06x03Row.NKeizokuKoyoshaHikakuKyuyoGaku
        ' Paired with KeizokuKoyoshaHikakuKyuyoGakuKbn, which GetData writes back alongside the
        ' amount.
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite = htsC06x05x06x03Row.KeizokuKoyoshaHikakuKyuyoGakuKbn

        '適用事業年度の雇用者給与等支給額　a
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue = htsC06x05x06x03Row.NTekiyoKoyoshaKyuyoShikyuGaku

        '適用事業年度の給与等支払額　b
        Me.txtTekiyoKyuyoTashaShiharaiGaku.DBValue = htsC06x05x06x03Row.NTekiyoKyuyoTashaShiharaiGaku

        '適用事業年度の雇用安定助成金額　c
        Me.txtTekiyoKoyoAnteiJoseiGaku.DBValue = htsC06x05x06x03Row.NTekiyoKoyoAnteiJoseiGaku

        '適用事業年度の雇用者給与等支給額-給与等支払額(a-b-c)　d
        Me.txtTekiyoSashihikiGaku.DBValue = htsC06x05x06x03Row.NTekiyoSashihikiGaku

        '適用事業年度の継続雇用者給与等支給額　e
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = htsC06x05x06x03Row.NTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku


        'X) 比較事業年度の翌日から適用事業年度開始の日の前日までの期間内に国内の事業所を通じた事業年度が含まれる場合の前事業年度についての再計算を行うとき
        '前事業年度の開始事業年度
        Me.txtZenJigyoNendoJigyoNendoFrom.DBValue = htsC06x05x06x03Row.NZenJigyoNendoJigyoNendoFrom

        '前事業年度の終了事業年度
        Me.txtZenJigyoNendoJigyoNendoTo.DBValue = htsC06x05x06x03Row.NZenJigyoNendoJigyoNendoTo

        '前事業年度の国内雇用者に対する給与等支給額　ａ
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue = htsC06x05x06x03Row.NZenJigyoNendoKoyoshaKyuyoShikyuGaku

        '前事業年度の給与等支払額　ｂ
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue = htsC06x05x06x03Row.NZenJigyoNendoKyuyoTashaShiharaiGaku

        '前事業年度の雇用安定助成金額　ｃ
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue = htsC06x05x06x03Row.NZenJigyoNendoKoyoAnteiJoseiGaku

        '前事業年度の雇用者給与等支給額ー給与等支払額　(a-b-c)　ｄ
        Me.txtZenJigyoNendoSashihikiGaku.DBValue = htsC06x05x06x03Row.NZenJigyoNendoSashihikiGaku

        '前事業年度の継続雇用者給与等支給額　ｅ
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = htsC06x05x06x03Row.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        ' Only the e amount of the previous-year block carries an override flag. The derived d
        ' amount above is loaded for display and is not copied back by GetData.
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = htsC06x05x06x03Row.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn

        '特定期間の事業年度（当期開始）
        Me.txtTokuteiKikanJigyoNendoFrom.DBValue = htsC06x05x06x03Row.NTokuteiKikanJigyoNendoFrom

        '特定期間の事業年度（当期終了）
        Me.txtTokuteiKikanJigyoNendoTo.DBValue = htsC06x05x06x03Row.NTokuteiKikanJigyoNendoTo

        '雇用者給与等支給額　Ａ
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue = htsC06x05x06x03Row.NTokuteiKoyoshaKyuyoShikyuGaku

        '給与等支払額　Ｂ
        Me.txtTokuteiKyuyoTashaShiharaiGaku.DBValue = htsC06x05x06x03Row.NTokuteiKyuyoTashaShiharaiGaku

        '雇用安定助成金額　Ｃ
        Me.txtTokuteiKoyoAnteiJoseiGaku.DBValue = htsC06x05x06x03Row.NTokuteiKoyoAnteiJoseiGaku

        '雇用者給与等支給額−給与等支払額　Ｄ
        Me.txtTokuteiSashihikiGaku.DBValue = htsC06x05x06x03Row.NTokuteiSashihikiGaku

        '事業年度が１年に満たない場合の計算式の月数　分子（切り上げ）
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.DBValue = htsC06x05x06x03BasicRow.NJigyoNendoTsukiRoundUp

        '事業年度が１年に満たない場合の計算式の月数　分母（この計算式において、事業年度が１年に満たない事業年度の月数を計上する）
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.DBValue = htsC06x05x06x03Row.NTokuteiKikanJigyoNendoTsukisu

        '継続雇用者比較給与等支給額　Ｅ
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = htsC06x05x06x03Row.NTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku

        'Ⅰのうち、労働者派遣事業に係る事業についての金額
        Me.txtRodoshaHakenHoshuKyuyogaku.DBValue = htsC06x05x06x03Row.NRodoshaHakenHoshuKyuyogaku

        'Ⅰのうち、労働者派遣事業に係る事業についての金額
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.DBValue = htsC06x05x06x03Row.NRodoshaHakenHoshuKyuyogakuTotal

        'Ⅰのうち、労働者派遣事業に係る事業についての金額
        '派遣先の給与負担額の合計額
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.DBValue = htsC06x05x06x03Row.NRodoshaHakenHakensakiShiharaiKingakuTotal


        ' This amount and the next are loaded only. GetData has no matching assignment, so the row
        ' keeps whatever the calculation last stored.
        Me.txtRodoshaHakenShogaku.DBValue = htsC06x05x06x03Row.NRodoshaHakenShogaku

        Me.txtRodoshaHakenKojogaku.DBValue = htsC06x05x06x03Row.NRodoshaHakenKojogaku


        ' The three Hikazei amounts are loaded here and all three are written back by GetData.
        ' Only txtHikazeiKojogaku also carries an override flag.
        Me.txtHikazeiShotokukazeiJigyogaku.DBValue = htsC06x05x06x03Row.NHikazeiShotokukazeiJigyogaku
        Me.txtHikazeiShunyukazeiJigyogaku.DBValue = htsC06x05x06x03Row.NHikazeiShunyukazeiJigyogaku
        Me.txtHikazeiKojogaku.DBValue = htsC06x05x06x03Row.NHikazeiKojogaku
        ' Stored in HikazeiKojogakuKbn and returned by GetData, like the other flagged fields.
        Me.txtHikazeiKojogaku.IsOverWrite = htsC06x05x06x03Row.HikazeiKojogakuKbn

        ' These three counts round-trip through GetData without any override flag.
        Me.txtHikazeiShotokukazeiJyugyoshasu.DBValue = htsC06x05x06x03Row.NHikazeiShotokukazeiJyugyoshasu
        Me.txtHikazeiShunyukazeiJyugyoshasu.DBValue = htsC06x05x06x03Row.NHikazeiShunyukazeiJyugyoshasu
        Me.txtHikazeiJyugyoshasu.DBValue = htsC06x05x06x03Row.NHikazeiJyugyoshasu


        ' The amounts and the rate numerator and denominator from here to the next blank line are
        ' display-only. GetData does not copy them back, so calculated values in the row are never
        ' overwritten from these controls.
        Me.txtHoshuKyuyoGaku.DBValue = htsC06x05x06x03Row.NHoshuKyuyoGaku

        Me.txtKoyoAnteiKoyoAnteiKojogaku.DBValue = htsC06x05x06x03Row.NKoyoAnteiKoyoAnteiKojogaku

        ' Unlike the month-count numerators above, which come from the basic-info row, this
        ' numerator and its denominator are read from the screen's own row.
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.DBValue = htsC06x05x06x03Row.NKoyoAnteiKojogakuChoseiRateBunshi

        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.DBValue = htsC06x05x06x03Row.NKoyoAnteiKojogakuChoseiRateBunbo

        ' This is the one value in this group that GetData writes back, together with its
        ' FukakachiKojogakuKbn override flag.
        Me.txtFukakachiKojogaku.DBValue = htsC06x05x06x03Row.NFukakachiKojogaku
        Me.txtFukakachiKojogaku.IsOverWrite = htsC06x05x06x03Row.FukakachiKojogakuKbn


        '表示制御
        SetVisible()


        ' Reset only after SetVisible, so visibility changes made there still run while the flag
        ' is True.
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' Writes back only input fields and override flags. Derived fields, such as increases, d
    ''' amounts, the applicability text and the month numerators, are skipped, so results stored by
    ''' SetCalcData stay in the row until SetData shows them.
    ''' </summary>
    Private Sub GetData()

        ' Resolves the same three rows as SetData; the basic-info row is not needed because
        ' nothing is written to it.
        Dim htsC06x05x06x03Row As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = Me.ShinkokushoInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03(NowJigyoYoshikiKbn.editRow)
        Dim htsB06x07Row As HtsB06x07Data.M_HtsB06x07Row = Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        ' The stakeholder checkbox's Checked state is stored straight into MultiStakeHolderKbn on
        ' this row.
        Dim htsB06x24Row As HtsB06x24Data.M_HtsB06x24Row = Me.ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0)

        'ヘッダー項目


        If isHojinKojinRendoKbn = False Then
            '期末資本金額
            htsC06x05x06x03Row.NKimatsuShihonkinGaku = Me.txtKimatsuShihonkinGaku.DBValue
        End If

        '期末従業員数
        htsB06x07Row.NKimatsujugyoinSu = Me.txtKimatsuJughoinSu.DBValue

        '複数の利害関係者の参画有無
        htsB06x24Row.MultiStakeHolderKbn = Me.chkMultiStakeHolderKbn.Checked

        '継続雇用者給与等支給額増加割合
        htsC06x05x06x03Row.NKeizokuKoyoshaKyuyoShikyuZokaRate = Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.DBValue
        ' Keeping the rate and its flag in step lets the next SetData restore both; writing only
        ' the value would drop the override state.
        htsC06x05x06x03Row.KeizokuKoyoshaKyuyoShikyuZokaRateKbn = Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite

        '国内雇用者に対する給与等支給額
        htsC06x05x06x03Row.NKokunaiKoyoshaKyuyoGaku = Me.txtKokunaiKoyoshaKyuyoGaku.DBValue

        '給与等支払額
        htsC06x05x06x03Row.NKyuyoShiharaiKinGaku = Me.txtKyuyoShiharaiKinGaku.DBValue

        '雇用安定助成金額
        htsC06x05x06x03Row.NKoyoAnteiJoseiKingaku = Me.txtKoyoAnteiJoseiKingaku.DBValue

        '比較事業年度（当期開始）
        htsC06x05x06x03Row.NHikakuJigyoNendoFrom = Me.txtHikakuJigyoNendoFrom.DBValue

        '比較事業年度（当期終了）
        htsC06x05x06x03Row.NHikakuJigyoNendoTo = Me.txtHikakuJigyoNendoTo.DBValue

        '国内事業所の国内雇用者に対する給与等支給額
        htsC06x05x06x03Row.NHikakuKokunaiKyuyoShikyuGakuSoto = Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.DBValue

        '国内雇用者に対する給与等支給額
        htsC06x05x06x03Row.NHikakuKokunaiKyuyoShikyuGaku = Me.txtHikakuKokunaiKyuyoShikyuGaku.DBValue

        '国内雇用者に対する給与等支給額のうち給与等支払額とみなされる金額
        htsC06x05x06x03Row.NHikakuKyuyoShiharaiKinGakuSoto = Me.txtHikakuKyuyoShiharaiKinGakuSoto.DBValue

        '給与等支払額
        htsC06x05x06x03Row.NHikakuKyuyoShiharaiKinGaku = Me.txtHikakuKyuyoShiharaiKinGaku.DBValue

        '国内事業所の雇用安定助成金額
        htsC06x05x06x03Row.NHikakuKoyoAnteiJoseiKingakuSoto = Me.txtHikakuKoyoAnteiJoseiKingakuSoto.DBValue


        '雇用安定助成金額
        htsC06x05x06x03Row.NHikakuKoyoAnteiJoseiKingaku = Me.txtHikakuKoyoAnteiJoseiKingaku.DBValue

        '事業年度が1年に満たない場合の計算式の月数　分母（事業年度が12月に満たない事業年度の月数を計上）
        htsC06x05x06x03Row.NHikakuJigyoTsukisu = Me.txtHikakuJigyoTsukisuBunbo.DBValue

        '比較雇用者給与等支給額
        htsC06x05x06x03Row.NHikakuKoyoshaKyuyoGaku = Me.txtHikakuKoyoshaKyuyoGaku.DBValue
        ' Written right after its amount so the flag and the amount come from the same control
        ' state.
        htsC06x05x06x03Row.HikakuKoyoshaKyuyoGakuKbn = Me.txtHikakuKoyoshaKyuyoGaku.IsOverWrite

        '継続雇用者比較給与等支給額
        htsC06x05x06x03Row.NKeizokuKoyoshaHikakuKyuyoGaku = Me.txtKeizokuKoyoshaHikakuKyuyoGaku.DBValue
        ' Same pairing for the continuing-employee comparison amount.
        htsC06x05x06x03Row.KeizokuKoyoshaHikakuKyuyoGakuKbn = Me.txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite

        '適用事業年度の雇用者給与等支給額　a
        htsC06x05x06x03Row.NTekiyoKoyoshaKyuyoShikyuGaku = Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue
        '適用事業年度の給与等支払額　b
        htsC06x05x06x03Row.NTekiyoKyuyoTashaShiharaiGaku = Me.txtTekiyoKyuyoTashaShiharaiGaku.DBValue
        '適用事業年度の雇用安定助成金額　c
        htsC06x05x06x03Row.NTekiyoKoyoAnteiJoseiGaku = Me.txtTekiyoKoyoAnteiJoseiGaku.DBValue

        '前事業年度の開始事業年度
        htsC06x05x06x03Row.NZenJigyoNendoJigyoNendoFrom = Me.txtZenJigyoNendoJigyoNendoFrom.DBValue

        '前事業年度の終了事業年度
        htsC06x05x06x03Row.NZenJigyoNendoJigyoNendoTo = Me.txtZenJigyoNendoJigyoNendoTo.DBValue

        '前事業年度の国内雇用者に対する給与等支給額　ａ
        htsC06x05x06x03Row.NZenJigyoNendoKoyoshaKyuyoShikyuGaku = Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue

        '前事業年度の給与等支払額　ｂ
        htsC06x05x06x03Row.NZenJigyoNendoKyuyoTashaShiharaiGaku = Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue

        '前事業年度の雇用安定助成金額　ｃ
        htsC06x05x06x03Row.NZenJigyoNendoKoyoAnteiJoseiGaku = Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue

        '前事業年度の継続雇用者給与等支給額　ｅ
        htsC06x05x06x03Row.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku = Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue
        ' Previous-year e amount and its flag, the only flagged field in that block.
        htsC06x05x06x03Row.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite

        '特定期間の事業年度（当期開始）
        htsC06x05x06x03Row.NTokuteiKikanJigyoNendoFrom = Me.txtTokuteiKikanJigyoNendoFrom.DBValue

        '特定期間の事業年度（当期終了）
        htsC06x05x06x03Row.NTokuteiKikanJigyoNendoTo = Me.txtTokuteiKikanJigyoNendoTo.DBValue

        '雇用者給与等支給額　Ａ
        htsC06x05x06x03Row.NTokuteiKoyoshaKyuyoShikyuGaku = Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue

        '給与等支払額　Ｂ
        htsC06x05x06x03Row.NTokuteiKyuyoTashaShiharaiGaku = Me.txtTokuteiKyuyoTashaShiharaiGaku.DBValue

        '雇用安定助成金額　Ｃ
        htsC06x05x06x03Row.NTokuteiKoyoAnteiJoseiGaku = Me.txtTokuteiKoyoAnteiJoseiGaku.DBValue

        '事業年度が1年に満たない場合の計算式の月数　分母（この計算式において、事業年度が１年に満たない事業年度の月数を計上する）
        htsC06x05x06x03Row.NTokuteiKikanJigyoNendoTsukisu = Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.DBValue


        ' These three amounts mirror the loads in SetData, and the flag follows on the next lines.
        htsC06x05x06x03Row.NHikazeiShotokukazeiJigyogaku = Me.txtHikazeiShotokukazeiJigyogaku.DBValue
        htsC06x05x06x03Row.NHikazeiShunyukazeiJigyogaku = Me.txtHikazeiShunyukazeiJigyogaku.DBValue
        htsC06x05x06x03Row.NHikazeiKojogaku = Me.txtHikazeiKojogaku.DBValue
        ' Stores the override state of txtHikazeiKojogaku into HikazeiKojogakuKbn.
        htsC06x05x06x03Row.HikazeiKojogakuKbn = Me.txtHikazeiKojogaku.IsOverWrite

        ' The three counts are copied back without any flag.
        htsC06x05x06x03Row.NHikazeiShotokukazeiJyugyoshasu = Me.txtHikazeiShotokukazeiJyugyoshasu.DBValue
        htsC06x05x06x03Row.NHikazeiShunyukazeiJyugyoshasu = Me.txtHikazeiShunyukazeiJyugyoshasu.DBValue
        htsC06x05x06x03Row.NHikazeiJyugyoshasu = Me.txtHikazeiJyugyoshasu.DBValue


        ' The last write-back; the display-only fields loaded after the Hikazei counts in SetData
        ' have no counterpart here.
        htsC06x05x06x03Row.NFukakachiKojogaku = Me.txtFukakachiKojogaku.DBValue
        htsC06x05x06x03Row.FukakachiKojogakuKbn = Me.txtFukakachiKojogaku.IsOverWrite

    End Sub

#End Region


#Region "計算ロジック"

    '-------------------------------------------------
    '計算処理（入力項目チェック用）
    '-------------------------------------------------
    Private Sub CalcControl()
        ' A new gateway object is created on every call; nothing is kept between calls.
        Dim CalcControlGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsC06x05x06x03CalcLogicGW()
        ' The whole ShinkokushoInputData is converted to a DataSet and sent. Because GetData is
        ' not called first, values typed into controls since the last GetData are not part of this
        ' request.
        Dim resultSet As DataSet = CalcControlGW.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        ' Merges the returned DataSet into ShinkokushoInputData in place. The controls are not
        ' refreshed here, so the screen shows old values until SetData runs.
        HtsCommon.SetCalcData(resultSet, Me.ShinkokushoInputData)
        ' The result set is disposed only after SetCalcData has finished with it; doing so earlier
        ' would hand SetCalcData a disposed object.
        resultSet.Dispose()
        resultSet = Nothing
    End Sub

    '-------------------------------------------------
    '　計算処理（表示用）
    '-------------------------------------------------
    Private Sub CalcBeppyo()

        ' Pulls the current control values into the rows first, so the calculation works on what
        ' the user sees rather than on stale row data.
        GetData()
        Dim CalcBeppyoGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsC06x05x06x03CalcLogicGW()
        ' The gateway's CalcBeppyo gets the same serialized filing as CalcControl, but now
        ' includes the edits just collected.
        Dim resultSet As DataSet = CalcBeppyoGW.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        ' The merge must come before SetData, or the screen would redisplay the pre-calculation
        ' values.
        HtsCommon.SetCalcData(resultSet, Me.ShinkokushoInputData)
        resultSet.Dispose()
        ' Dropping the reference after Dispose keeps the disposed DataSet from being used later in
        ' this method.
        resultSet = Nothing

        ' Reloads every control from the merged rows and reruns SetVisible. For example,
        ' TekiyoKahiKbn True from the calculation is shown as "可", and False as "否".
        SetData()

    End Sub

#End Region


End Class
