Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.JalnorexXmlSerializer
Imports Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.WorkBook
Imports System.IO.MemoryStream
Imports System.Runtime.InteropServices.Marshal

Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase
#Region "Private Property"
    ''' <summary>
    ''' Switches the page between its public-interest section (Koeki) and the other-corporation
    ''' section (Other). The section being switched off has its amounts set to DBNull, then each
    ''' section's fields and labels are enabled or disabled. Koeki controls take isKoekiHojin
    ''' and Other controls take Not isKoekiHojin, so only one section is ever enabled.
    ''' </summary>
    Private Sub SetEnable(isKoekiHojin As Boolean)
        ' Stays True for every assignment and state change below and is set back to False only
        ' on the last line. Anything that reads IsSettingData while these DBValue assignments
        ' run sees True.
        IsSettingData = True

        ' Values are cleared before any enable or state call. A field therefore already holds
        ' DBNull when it is switched off.
        If isKoekiHojin Then
            ' A public-interest corporation keeps no Other-section amounts. Every Other field
            ' that gets Not isKoekiHojin further down is nulled here.
            txtOtherKifuGakuSubTotal.DBValue = DBNull.Value
            ' The field is nulled next to the subtotal and total, but further down it takes
            ' RL_NINPUT_MIGASAN_ENABLE, not the R_NINPUT_ENABLE used for txtOtherKifuGakuSubTotal
            ' and txtOtherKifuGakuTotal. A field's place in this clearing list does not tell you
            ' which TextState it receives.
            txtOtherRenketsuHojinKifuGaku.DBValue = DBNull.Value
            txtOtherKifuGakuTotal.DBValue = DBNull.Value
            txtOtherKokugaiIgaiKifuGaku.DBValue = DBNull.Value
            txtOtherKokugaiKifuGaku.DBValue = DBNull.Value
            txtOtherOtherKifuGaku.DBValue = DBNull.Value
            ' The four capital fields (txtOtherShihonGaku and the three
            ' txtOtherShihonTukiAmbunGaku variants) are cleared as a group. Further down they are
            ' switched as a group, each with R_NINPUT_ENABLE, so the clearing and the enabling
            ' cover the same set.
            txtOtherShihonGaku.DBValue = DBNull.Value
            txtOtherShihonTukiAmbunGakuTuki.DBValue = DBNull.Value
            txtOtherShihonTukiAmbunGaku.DBValue = DBNull.Value
            txtOtherShihonTukiAmbunGakuSub.DBValue = DBNull.Value
            ' The base amount and its two percent fields are nulled one after another. When the
            ' Other section comes back, none of them still shows a value left over from an earlier
            ' mode.
            txtOtherShishutsumaeShotokuGaku.DBValue = DBNull.Value
            ' DirectCast is needed to reach DBValue on this field. If the control is ever
            ' built as a type that is not a JalnorexNumericEditor, this line throws
            ' InvalidCastException instead of clearing the value.
            DirectCast(txtOtherShishutsumaeShotokuPercentGakuBunshi, JalnorexNumericEditor).DBValue = DBNull.Value
            ' No cast is needed here, unlike the Bunshi field just above. This control's declared
            ' type already exposes DBValue.
            txtOtherShishutsumaeShotokuPercentGaku.DBValue = DBNull.Value
            txtOtherShiteiKifuGaku1.DBValue = DBNull.Value
            txtOtherShiteiKifuGaku2.DBValue = DBNull.Value
            ' This field's TextState is later chosen by OtherShotokuKariTotalKbn. Clearing it
            ' first means the stored flag only decides how the empty field is styled, not whether
            ' an old amount stays visible.
            DirectCast(txtOtherShotokuKariTotal, JalnorexNumericEditor).DBValue = DBNull.Value
            ' Same cast requirement as the other JalnorexNumericEditor fields. Further down, the
            ' OtherSonkinFusannyuGakuKbn flag chooses between W_INPUT_ENABLE and R_INPUT_DISABLE
            ' for this control.
            DirectCast(txtOtherSonkinFusannyuGaku, JalnorexNumericEditor).DBValue = DBNull.Value
            ' These three fields are cleared together and later enabled together with
            ' R_NINPUT_ENABLE, after the flag-driven txtOtherSonkinFusannyuGaku.
            txtOtherSonkinFusannyuKokugaiKifuGaku.DBValue = DBNull.Value
            txtOtherSonkinFusannyuRenketsuHojinKifuGaku.DBValue = DBNull.Value
            txtOtherSonkinFusannyuSashihikiTotal.DBValue = DBNull.Value
            ' Cast as above. Later this field gets the result state first and then a SetEnable
            ' chosen by OtherSonkinSannyuGakuKbn.
            DirectCast(txtOtherSonkinSannyuGaku, JalnorexNumericEditor).DBValue = DBNull.Value
            ' The Bumbo field and txtOtherSonkinSannyuLimitGaku are cleared here and later enabled
            ' one after the other with R_NINPUT_ENABLE.
            txtOtherSonkinSannyuLimitGakuBumbo.DBValue = DBNull.Value
            txtOtherSonkinSannyuLimitGaku.DBValue = DBNull.Value
            txtOtherTokuteiHojinKifuGaku.DBValue = DBNull.Value
            ' The Sub/Bunshi pairs cleared here are the first controls switched in the Other
            ' enable block. They appear there ahead of the labels and the main amount fields.
            txtOtherShishutsumaeShotokuGakuSubBunshi.DBValue = DBNull.Value
            txtOtherShishutsumaeShotokuGakuSub.DBValue = DBNull.Value
            txtOtherShihonTukiAmbunGakuSub1Bunshi.DBValue = DBNull.Value
            txtOtherShihonTukiAmbunGakuSub1.DBValue = DBNull.Value
            ' Last entry of the Other clearing list. Each Other amount control with a DBValue that
            ' is later given Not isKoekiHojin appears somewhere in this branch.
            txtOtherSpecialSonkinSannyuGaku.DBValue = DBNull.Value
        Else
            ' For any other corporation, the Koeki amounts are nulled instead. These are the
            ' same Koeki fields that get isKoekiHojin below.
            txtKoekiKifuGakuTotal.DBValue = DBNull.Value
            ' The two Kokugai fields are cleared next to each other here. Later
            ' txtKoekiKokugaiIgaiKifuGaku gets R_NINPUT_ENABLE and txtKoekiKokugaiKifuGaku gets
            ' RL_NINPUT_MIGASAN_ENABLE.
            txtKoekiKokugaiIgaiKifuGaku.DBValue = DBNull.Value
            txtKoekiKokugaiKifuGaku.DBValue = DBNull.Value
            txtKoekiOtherKifuGaku.DBValue = DBNull.Value
            ' Cleared with the other Koeki donation amounts. It reappears among the first Koeki
            ' controls enabled, with RL_NINPUT_MIGASAN_ENABLE.
            txtKoekiRishiKuriireGaku.DBValue = DBNull.Value
            txtKoekiMinashiKifuGaku.DBValue = DBNull.Value
            ' This base amount is cleared before its percent field. The percent field below is the
            ' one whose TextState depends on a stored flag.
            txtKoekiShishutsumaeShotokuGaku.DBValue = DBNull.Value
            ' Same cast as in the Other branch. It throws InvalidCastException if the control
            ' is not a JalnorexNumericEditor.
            DirectCast(txtKoekiShishutsumaeShotokuPercentGaku, JalnorexNumericEditor).DBValue = DBNull.Value
            ' The Koeki section clears only ShiteiKifuGaku2. The Other branch clears both
            ' txtOtherShiteiKifuGaku1 and txtOtherShiteiKifuGaku2.
            txtKoekiShiteiKifuGaku2.DBValue = DBNull.Value
            ' Cleared through the same cast. Later this control's TextState comes from
            ' KoekiShotokuKariTotalKbn.
            DirectCast(txtKoekiShotokuKariTotal, JalnorexNumericEditor).DBValue = DBNull.Value
            txtKoekiSonkinFusannyuGaku.DBValue = DBNull.Value
            txtKoekiSonkinFusannyuKokugaiKifuGaku.DBValue = DBNull.Value
            txtKoekiSonkinFusannyuSashihikiTotal.DBValue = DBNull.Value
            txtKoekiSonkinSannyuLimitGaku.DBValue = DBNull.Value
            ' Only txtKoekiSpecialGendoGaku is nulled here. txtKoekiSpecialGendoGakuNo32, which is
            ' switched among the Koeki labels, is not in this list, so its contents are left as
            ' they are.
            txtKoekiSpecialGendoGaku.DBValue = DBNull.Value
            ' Last Koeki amount to be cleared. After the If, both sections run through the same
            ' enable sequence whatever the branch.
            txtKoekiYushiGaku.DBValue = DBNull.Value
        End If

        ' The Koeki input fields come first. Each call takes the section flag plus a TextState
        ' that varies per control, so a new Koeki field needs both chosen to match its
        ' neighbours.
        UIUtil.SetEnable(txtKoekiKifuGakuTotal, isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        ' With isKoekiHojin True these fields become enabled with the listed state; with False the
        ' same call disables them. This works because both sections were already cleared above.
        UIUtil.SetEnable(txtKoekiKokugaiIgaiKifuGaku, isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        ' Kokugai, Other, RishiKuriire and Minashi take RL_NINPUT_MIGASAN_ENABLE. KifuGakuTotal
        ' and KokugaiIgai above them take R_NINPUT_ENABLE.
        UIUtil.SetEnable(txtKoekiKokugaiKifuGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(txtKoekiOtherKifuGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(txtKoekiRishiKuriireGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(txtKoekiMinashiKifuGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' These option buttons are only ever disabled here. When isKoekiHojin is True this
        ' method leaves them in whatever state they already had.
        If Not isKoekiHojin Then
            ' HtsCommon.SetEnable handles the option buttons, and UIUtil.SetEnable handles the
            ' text fields and labels. The buttons get no TextState argument.
            HtsCommon.SetEnable(optHiGaito, False)
            ' With isKoekiHojin False, both optHiGaito and optGaito are disabled. With True,
            ' neither one is touched here.
            HtsCommon.SetEnable(optGaito, False)
        End If

        ' Switched before the percent field, so the base amount and its percentage change state in
        ' that order.
        UIUtil.SetEnable(txtKoekiShishutsumaeShotokuGaku, isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)

        ' For a non-public-interest corporation, the result state is applied before the
        ' SetEnable call below. SetEnable then runs with False on the same control.
        If Not isKoekiHojin Then UIUtil.SetResultTextState(txtKoekiShishutsumaeShotokuPercentGaku, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' This reads the first row of M_HtsB14x02, so that row must exist before SetEnable is
        ' called. A null flag counts as False. Only a stored True selects W_INPUT_ENABLE; null
        ' or False selects R_INPUT_DISABLE. Either way, whether the field is enabled still
        ' follows isKoekiHojin.
        If ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02(0).IsKoekiShishutsumaeShotokuPercentGakuKbnNull() = False AndAlso ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02(0).KoekiShishutsumaeShotokuPercentGakuKbn Then
            ' Trace for a non-public-interest corporation with the flag stored True: the result
            ' state RL_NINPUT_MIGASAN_ENABLE is applied first, then this call runs with False and
            ' W_INPUT_ENABLE.
            UIUtil.SetEnable(txtKoekiShishutsumaeShotokuPercentGaku, isKoekiHojin, UIUtil.TextState.W_INPUT_ENABLE)
        Else
            ' For a public-interest corporation with a null flag, the result state call is skipped
            ' and this call runs with True and R_INPUT_DISABLE.
            UIUtil.SetEnable(txtKoekiShishutsumaeShotokuPercentGaku, isKoekiHojin, UIUtil.TextState.R_INPUT_DISABLE)
        End If

        ' Switched with R_NINPUT_ENABLE. Its value was nulled in the Else branch when the Koeki
        ' section goes off.
        UIUtil.SetEnable(txtKoekiShiteiKifuGaku2, isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)

        ' Same ordering as the percent field above: the result state goes first, then
        ' SetEnable.
        If Not isKoekiHojin Then UIUtil.SetResultTextState(txtKoekiShotokuKariTotal, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' The stored KoekiShotokuKariTotalKbn flag picks the TextState, and isKoekiHojin picks
        ' whether the field is enabled.
        If ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02(0).KoekiShotokuKariTotalKbn Then
            ' Unlike the percent field above, this read has no IsKoekiShotokuKariTotalKbnNull
            ' check. The stored column value is used directly as the condition.
            UIUtil.SetEnable(txtKoekiShotokuKariTotal, isKoekiHojin, UIUtil.TextState.W_INPUT_ENABLE)
        Else
            ' Reached when KoekiShotokuKariTotalKbn is False. With isKoekiHojin True the field is
            ' enabled and gets R_INPUT_DISABLE as its TextState.
            UIUtil.SetEnable(txtKoekiShotokuKariTotal, isKoekiHojin, UIUtil.TextState.R_INPUT_DISABLE)
        End If

        ' The three SonkinFusannyu fields and the limit field share R_NINPUT_ENABLE. All of them
        ' were nulled in the Else branch.
        UIUtil.SetEnable(txtKoekiSonkinFusannyuGaku, isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtKoekiSonkinFusannyuKokugaiKifuGaku, isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtKoekiSonkinFusannyuSashihikiTotal, isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtKoekiSonkinSannyuLimitGaku, isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        ' txtKoekiSpecialGendoGaku and txtKoekiYushiGaku use RL_NINPUT_MIGASAN_ENABLE, unlike the
        ' four R_NINPUT_ENABLE fields just above.
        UIUtil.SetEnable(txtKoekiSpecialGendoGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(txtKoekiYushiGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' Like optHiGaito and optGaito, these buttons are only disabled for a
        ' non-public-interest corporation. They are never enabled here.
        If Not isKoekiHojin Then HtsCommon.SetEnable(Option20Button, False)
        ' Written as two single-line Ifs, so each button is tested on its own. Both are disabled
        ' together only because they test the same condition.
        If Not isKoekiHojin Then HtsCommon.SetEnable(Option50Button, False)

        ' Koeki labels follow the same flag as their fields, so the whole Koeki block greys
        ' out together.
        UIUtil.SetEnable(lblSonkinSannyuGendogakuKeisan2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblShisyutsuKifukingaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(PublicInterestCorporationLabel, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiRishiKuriireGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiNinteiTokuteiKbn, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiMinashiKifuGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' Each numbered label (the ones ending in No plus digits) is switched alongside its text
        ' labels. The same flag governs the whole row of a line item.
        UIUtil.SetEnable(lblKoekiMinashiKifuGakuNo26, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        UIUtil.SetEnable(lblKoekiOtherKifuGaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKifuGakuTotal1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKifuGakuTotal2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiRishiKuriireGakuNo23, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiOtherKifuGakuNo24, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKifuGakuTotalNo25, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' CurrencyLabel2 belongs to the Koeki block. CurrencyLabel1 is switched later with Not
        ' isKoekiHojin.
        UIUtil.SetEnable(CurrencyLabel2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShotokuKariTotal1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShotokuKariTotal2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShotokuKariTotalNo26, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuGaku1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuGaku3, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuGakuNo27, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuPercentGaku1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuPercentGaku3, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuPercentGaku4, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuPercentGaku5, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuPercentGaku6, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuPercentGakuNo28, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiYushiGaku1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiYushiGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiYushiGaku3, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiYushiGaku4, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiYushiGakuNo33, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSpecialGendoGaku1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSpecialGendoGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' A txt-prefixed control handled in the label list with RL_NINPUT_MIGASAN_ENABLE. It is
        ' never cleared in the Else branch above.
        UIUtil.SetEnable(txtKoekiSpecialGendoGakuNo32, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinSannyuLimitGaku1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinSannyuLimitGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinSannyuLimitGaku3, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinSannyuLimitGakuNo31, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShiteiKifuGaku21, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShiteiKifuGaku22, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiShiteiKifuGaku2No32, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKokugaiKifuGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKokugaiKifuGakuNo33, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKokugaiIgaiKifuGaku1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKokugaiIgaiKifuGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKokugaiIgaiKifuGaku3, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiKokugaiIgaiKifuGakuNo34, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' The name has no Koeki prefix, but the control takes isKoekiHojin, so it greys out with
        ' the Koeki section. The code decides the section, not the name.
        UIUtil.SetEnable(lblIgaiSonkinFusannyugaku, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuGaku1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuGakuNo35, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuKokugaiKifuGaku1_1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuKokugaiKifuGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuSashihikiTotalNo37, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuKokugaiKifuGakuNo36, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuSashihikiTotal1, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblKoekiSonkinFusannyuSashihikiTotal2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' Last Koeki label. Together with lblKoekiShishutsumaeShotokuPercentGaku1, 3, 4, 5 and 6
        ' above, it completes the label set for the percent row.
        UIUtil.SetEnable(lblKoekiShishutsumaeShotokuPercentGaku2, isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' From here on, every control takes Not isKoekiHojin. This is the mirror image of the
        ' Koeki block above.
        UIUtil.SetEnable(txtOtherShishutsumaeShotokuGakuSubBunshi, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShishutsumaeShotokuGakuSub, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShihonTukiAmbunGakuSub1Bunshi, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShihonTukiAmbunGakuSub1, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        ' txtOtherSpecialSonkinSannyuGaku is the last Sub/Special field. Its labels,
        ' lblOtherSpecialSonkinSannyuGaku1 through 5, are switched a few calls further on.
        UIUtil.SetEnable(txtOtherSpecialSonkinSannyuGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuGaku_1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuGaku_2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuGaku_3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' lbl14, lbl15 and lbl16 take Not isKoekiHojin with RL_NINPUT_MIGASAN_ENABLE, like the
        ' Other labels around them.
        UIUtil.SetEnable(lbl14, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuGakuSub1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuGakuSub2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuGakuSub6, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lbl15, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGakuSub1_1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGakuSub1_3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGakuSub1_5, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lbl16, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSpecialSonkinSannyuGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSpecialSonkinSannyuGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSpecialSonkinSannyuGaku3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSpecialSonkinSannyuGaku4, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' Closes the Sub/Special group. The Other main amount fields below use the same flag.
        UIUtil.SetEnable(lblOtherSpecialSonkinSannyuGaku5, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)


        ' The Other amount fields get the same flag as the Other values cleared at the top. A
        ' field added to one list must also go in the other, or a hidden section keeps stale
        ' amounts.
        UIUtil.SetEnable(txtOtherKifuGakuSubTotal, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherKifuGakuTotal, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherKokugaiIgaiKifuGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        ' Kokugai, OtherKifu and RenketsuHojin take RL_NINPUT_MIGASAN_ENABLE. The subtotal, total
        ' and KokugaiIgai fields above take R_NINPUT_ENABLE.
        UIUtil.SetEnable(txtOtherKokugaiKifuGaku, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(txtOtherOtherKifuGaku, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(txtOtherRenketsuHojinKifuGaku, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' The RenketsuHojin labels are switched right after their field, not with the main Other
        ' label list further down.
        UIUtil.SetEnable(lblOtherRenketsuHojinKifuGaku, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherRenketsuHojinKifuGakuNo5, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)


        ' All four capital fields and txtOtherShishutsumaeShotokuGaku share R_NINPUT_ENABLE. Each
        ' was nulled in the isKoekiHojin branch.
        UIUtil.SetEnable(txtOtherShihonGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShihonTukiAmbunGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShihonTukiAmbunGakuTuki, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShihonTukiAmbunGakuSub, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShishutsumaeShotokuGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)

        ' This mirrors the Koeki side. When the Other section is switched off, the result
        ' state is applied before SetEnable runs with False.
        If isKoekiHojin Then UIUtil.SetResultTextState(txtOtherShishutsumaeShotokuPercentGakuBunshi, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' The stored OtherShishutsumaeShotokuPercentGakuBunshiKbn flag picks between
        ' W_INPUT_ENABLE and R_INPUT_DISABLE. The enabled flag is still Not isKoekiHojin.
        If (ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02(0).OtherShishutsumaeShotokuPercentGakuBunshiKbn) Then
            ' Unlike the Koeki percent field, this read has no null check. The stored flag alone
            ' chooses W_INPUT_ENABLE.
            UIUtil.SetEnable(txtOtherShishutsumaeShotokuPercentGakuBunshi, Not isKoekiHojin, UIUtil.TextState.W_INPUT_ENABLE)
        Else
            ' For a public-interest corporation with the flag False, the result state has already
            ' been applied. This call then runs with False and R_INPUT_DISABLE.
            UIUtil.SetEnable(txtOtherShishutsumaeShotokuPercentGakuBunshi, Not isKoekiHojin, UIUtil.TextState.R_INPUT_DISABLE)
        End If
        ' Set after both SetEnable branches so this assignment decides TabStop last. The field
        ' is left out of Tab order in every case.
        txtOtherShishutsumaeShotokuPercentGakuBunshi.TabStop = False

        ' The percent result field and both ShiteiKifuGaku fields are not tied to a stored flag,
        ' so they always get R_NINPUT_ENABLE.
        UIUtil.SetEnable(txtOtherShishutsumaeShotokuPercentGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShiteiKifuGaku1, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherShiteiKifuGaku2, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        ' Like the Koeki side, the result state is applied only when this section is being
        ' switched off, and before the flag-driven SetEnable.
        If isKoekiHojin Then UIUtil.SetResultTextState(txtOtherShotokuKariTotal, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' The same stored-flag pattern repeats for this field and for
        ' txtOtherSonkinFusannyuGaku and txtOtherSonkinSannyuGaku below. Each flag only picks
        ' the TextState, and the section flag picks the enabled state.
        If ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02(0).OtherShotokuKariTotalKbn Then
            ' Example: with isKoekiHojin False and OtherShotokuKariTotalKbn True, the result state
            ' call above is skipped and the field is enabled with W_INPUT_ENABLE.
            UIUtil.SetEnable(txtOtherShotokuKariTotal, Not isKoekiHojin, UIUtil.TextState.W_INPUT_ENABLE)
        Else
            ' With isKoekiHojin True and the flag False, the field gets RL_NINPUT_MIGASAN_ENABLE
            ' first and then R_INPUT_DISABLE with enabled False.
            UIUtil.SetEnable(txtOtherShotokuKariTotal, Not isKoekiHojin, UIUtil.TextState.R_INPUT_DISABLE)
        End If

        ' Same pattern of result state first, then SetEnable, now for txtOtherSonkinFusannyuGaku.
        If isKoekiHojin Then UIUtil.SetResultTextState(txtOtherSonkinFusannyuGaku, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        If ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02(0).OtherSonkinFusannyuGakuKbn Then
            ' OtherSonkinFusannyuGakuKbn only picks the TextState. Whether the field is enabled
            ' still follows Not isKoekiHojin.
            UIUtil.SetEnable(txtOtherSonkinFusannyuGaku, Not isKoekiHojin, UIUtil.TextState.W_INPUT_ENABLE)
        Else
            UIUtil.SetEnable(txtOtherSonkinFusannyuGaku, Not isKoekiHojin, UIUtil.TextState.R_INPUT_DISABLE)
        End If


        ' These two fields follow the flag-driven txtOtherSonkinFusannyuGaku and always take
        ' R_NINPUT_ENABLE.
        UIUtil.SetEnable(txtOtherSonkinFusannyuKokugaiKifuGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherSonkinFusannyuRenketsuHojinKifuGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        ' The RenketsuHojin labels for this row sit here, between their field and
        ' txtOtherSonkinFusannyuSashihikiTotal, not in the later label list.
        UIUtil.SetEnable(lblOtherSonkinFusannyuRenketsuHojinKifuGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuRenketsuHojinKifuGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(txtOtherSonkinFusannyuSashihikiTotal, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        ' Third use of the result state pattern on the Other side, before the SetEnable driven by
        ' OtherSonkinSannyuGakuKbn.
        If isKoekiHojin Then UIUtil.SetResultTextState(txtOtherSonkinSannyuGaku, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        If ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02(0).OtherSonkinSannyuGakuKbn Then
            ' With the stored flag True and isKoekiHojin False, this field is the editable one,
            ' with W_INPUT_ENABLE.
            UIUtil.SetEnable(txtOtherSonkinSannyuGaku, Not isKoekiHojin, UIUtil.TextState.W_INPUT_ENABLE)
        Else
            ' R_INPUT_DISABLE is used whenever OtherSonkinSannyuGakuKbn is False, whichever
            ' section is active.
            UIUtil.SetEnable(txtOtherSonkinSannyuGaku, Not isKoekiHojin, UIUtil.TextState.R_INPUT_DISABLE)
        End If

        ' The limit pair and txtOtherTokuteiHojinKifuGaku are the last Other fields switched. Each
        ' was also nulled in the isKoekiHojin branch.
        UIUtil.SetEnable(txtOtherSonkinSannyuLimitGakuBumbo, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherSonkinSannyuLimitGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)
        UIUtil.SetEnable(txtOtherTokuteiHojinKifuGaku, Not isKoekiHojin, UIUtil.TextState.R_NINPUT_ENABLE)

        ' Other-section labels follow Not isKoekiHojin, matching their fields.
        UIUtil.SetEnable(lblKoekiHojinIgai, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblSonkinSannyuGendogakuKeisan1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblShisyutsuKifukingaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShiteiKifuGaku11, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShiteiKifuGaku12, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShiteiKifuGaku1No1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' CurrencyLabel1 is the Other counterpart of CurrencyLabel2 in the Koeki label block.
        UIUtil.SetEnable(CurrencyLabel1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherTokuteiHojinKifuGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherTokuteiHojinKifuGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherTokuteiHojinKifuGakuNo2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherOtherKifuGaku, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherOtherKifuGakuNo3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' The subtotal and total labels follow here. Their fields were switched earlier with
        ' R_NINPUT_ENABLE.
        UIUtil.SetEnable(lblOtherKifuGakuSubTotal1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKifuGakuSubTotal2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKifuGakuSubTotalNo4, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKifuGakuTotal1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKifuGakuTotal2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKifuGakuTotalNo6, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShotokuKariTotal1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShotokuKariTotal2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShotokuKariTotalNo7, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuGaku3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuGakuNo8, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' Only labels 1 and 3 plus the numbered label exist for the Other percent row. The Koeki
        ' percent row switches labels 1 through 6.
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuPercentGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuPercentGaku3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShishutsumaeShotokuPercentGakuNo9, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonGaku, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonGakuNo10, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGaku3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGakuNo11, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' These ShihonTukiAmbunGakuSub labels are separate from lblOtherShihonTukiAmbunGakuSub1_1,
        ' _3 and _5, which were switched in the earlier Sub group.
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGakuSub1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGakuSub2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGakuSub3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShihonTukiAmbunGakuSubNo12, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuLimitGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuLimitGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuLimitGaku3, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuLimitGakuNo13, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinSannyuGakuNo14, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShiteiKifuGaku21, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShiteiKifuGaku22, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherShiteiKifuGaku2No15, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKokugaiKifuGaku, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKokugaiKifuGakuNo16, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKokugaiIgaiKifuGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKokugaiIgaiKifuGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherKokugaiIgaiKifuGakuNo17, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' lblSonkinFusannyugaku is the Other counterpart of lblIgaiSonkinFusannyugaku, which
        ' follows isKoekiHojin.
        UIUtil.SetEnable(lblSonkinFusannyugaku, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuGakuNo18, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuKokugaiKifuGaku1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuKokugaiKifuGaku2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuKokugaiKifuGakuNo19, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuSashihikiTotal1, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        UIUtil.SetEnable(lblOtherSonkinFusannyuSashihikiTotal2, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)
        ' This is the last control switched. After it the method only lowers IsSettingData.
        UIUtil.SetEnable(lblOtherSonkinFusannyuSashihikiTotalNo21, Not isKoekiHojin, UIUtil.TextState.RL_NINPUT_MIGASAN_ENABLE)

        ' This is the only place the flag is lowered. An early return added above would leave
        ' IsSettingData True.
        IsSettingData = False
    End Sub

#End Region
End Class
