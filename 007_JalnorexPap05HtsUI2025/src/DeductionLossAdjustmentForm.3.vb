' Enables or disables two parallel groups of labels and amount text boxes on this form, the Kosei
' group and the Saisei group, each switched by its own Boolean flag. Obj_Control first calls
' KoseiTextClear and SaiseiTextClear, which empty a group's text boxes only when its flag is
' False. It then passes the flag to UIUtil.SetEnable for every label and text box in that group.
' Some text boxes also get a UIUtil.TextState argument. The KessonJogai controls of both groups
' are tied to the client's starting fiscal year, and one Saisei text box takes its state from the
' first stored HtsB07x03 record.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB07x03
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Both flags are independent, so a caller can enable one group, both groups, or neither. With
    ''' koseiFlg True and saiseiFlg False, the Kosei controls become active while every Saisei text
    ''' box is emptied and disabled.
    ''' </summary>
    Private Sub Obj_Control(ByVal koseiFlg As Boolean, ByVal saiseiFlg As Boolean)

        ' The clears run before any SetEnable call, so a group that is being switched off has no
        ' leftover amounts when its controls are disabled. When a flag is True these calls do
        ' nothing and the existing values stay.
        KoseiTextClear(koseiFlg)
        SaiseiTextClear(saiseiFlg)
        UIUtil.SetEnable(lblKoseiSaimuMenjoGaku, koseiFlg)
        UIUtil.SetEnable(lblKoseiShizaiTeikyoGaku, koseiFlg)
        UIUtil.SetEnable(lblKoseiShizaiTeikyoOtherGaku, koseiFlg)
        UIUtil.SetEnable(lblKoseiShisanHyokaEkiGaku, koseiFlg)
        UIUtil.SetEnable(lblKoseiShisanHyokaSonGaku, koseiFlg)
        UIUtil.SetEnable(lblKoseiJunHyokaEkiGaku1, koseiFlg)
        UIUtil.SetEnable(lblKoseiJunHyokaEkiGaku2, koseiFlg)
        UIUtil.SetEnable(lblKoseiJunHyokaEkiGaku3, koseiFlg)
        UIUtil.SetEnable(lblKoseiRiekiTotal1, koseiFlg)
        UIUtil.SetEnable(lblKoseiRiekiTotal2, koseiFlg)
        UIUtil.SetEnable(lblKoseiKurikoshiKessonGaku1, koseiFlg)
        UIUtil.SetEnable(lblKoseiKurikoshiKessonGaku2, koseiFlg)
        UIUtil.SetEnable(lblKoseiKessonGaku1, koseiFlg)
        UIUtil.SetEnable(lblKoseiKessonGaku2, koseiFlg)
        UIUtil.SetEnable(lblKoseiSashihikiKessonGaku1, koseiFlg)
        UIUtil.SetEnable(lblKoseiSashihikiKessonGaku2, koseiFlg)
        UIUtil.SetEnable(lblKoseiTokiKojoGaku1, koseiFlg)
        UIUtil.SetEnable(lblKoseiTokiKojoGaku2, koseiFlg)

        ' The number labels, the KoseiKessonJogaiGakuNo label and the lblEn labels follow the same
        ' flag as the amount labels above, so the whole Kosei block changes together.
        UIUtil.SetEnable(lblSaimuMenjoRiekiUchiwake, koseiFlg)
        UIUtil.SetEnable(lblKoseiSaimuMenjoGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiShizaiTeikyoGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiShizaiTeikyoOtherGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiShisanHyokaEkiGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiShisanHyokaSonGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiJunHyokaEkiGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiRiekiTotalNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiKurikoshiKessonGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiKessonGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiSashihikiKessonGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiTokiKojoGakuNo, koseiFlg)
        UIUtil.SetEnable(lblKoseiKessonJogaiGakuNo, koseiFlg)
        UIUtil.SetEnable(lblEn1_1, koseiFlg)
        UIUtil.SetEnable(lblEn1_2, koseiFlg)

        ' These five text boxes are enabled with no TextState argument. Below, the totals and
        ' derived amounts get UIUtil.TextState.Fixed, while txtKoseiKurikoshiKessonGaku is also
        ' passed without a state.
        UIUtil.SetEnable(txtKoseiSaimuMenjoGaku, koseiFlg)
        UIUtil.SetEnable(txtKoseiShizaiTeikyoGaku, koseiFlg)
        UIUtil.SetEnable(txtKoseiShizaiTeikyoOtherGaku, koseiFlg)
        UIUtil.SetEnable(txtKoseiShisanHyokaEkiGaku, koseiFlg)
        UIUtil.SetEnable(txtKoseiShisanHyokaSonGaku, koseiFlg)

        UIUtil.SetEnable(txtKoseiJunHyokaEkiGaku, koseiFlg, UIUtil.TextState.Fixed)
        UIUtil.SetEnable(txtKoseiRiekiTotal, koseiFlg, UIUtil.TextState.Fixed)
        UIUtil.SetEnable(txtKoseiKurikoshiKessonGaku, koseiFlg)
        UIUtil.SetEnable(txtKoseiKessonGaku, koseiFlg, UIUtil.TextState.Fixed)
        UIUtil.SetEnable(txtKoseiSashihikiKessonGaku, koseiFlg, UIUtil.TextState.Fixed)
        UIUtil.SetEnable(txtKoseiTokiKojoGaku, koseiFlg, UIUtil.TextState.Fixed)
        ' When the client's FromJigyoNendo is earlier than the date in this comparison, the
        ' KessonJogai controls are forced off whatever koseiFlg says. In that case KoseiTextClear
        ' still empties txtKoseiKessonJogaiGaku only when koseiFlg is False. With a True flag, any
        ' value it holds remains in the disabled box.
        If UserContext.Komonsaki.FromJigyoNendo < DateValue("2012/04/01") Then
            UIUtil.SetEnable(lblKoseiKessonJogaiGaku1, False)
            UIUtil.SetEnable(lblKoseiKessonJogaiGaku2, False)
            UIUtil.SetEnable(lblKoseiKessonJogaiGaku3, False)
            UIUtil.SetEnable(lblKoseiKessonJogaiGakuNo, False)
            UIUtil.SetEnable(txtKoseiKessonJogaiGaku, False)
        Else
            UIUtil.SetEnable(lblKoseiKessonJogaiGaku1, koseiFlg)
            UIUtil.SetEnable(lblKoseiKessonJogaiGaku2, koseiFlg)
            UIUtil.SetEnable(lblKoseiKessonJogaiGaku3, koseiFlg)
            UIUtil.SetEnable(lblKoseiKessonJogaiGakuNo, koseiFlg)
            UIUtil.SetEnable(txtKoseiKessonJogaiGaku, koseiFlg, UIUtil.TextState.Fixed)
        End If

        ' The Saisei labels mirror the Kosei block, but they include a ShotokuSashihikiTotal row
        ' and have no JunHyokaEkiGaku row, so the two lists differ.
        UIUtil.SetEnable(lblSaiseiSaimuMenjoGaku, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShizaiTeikyoGaku, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShizaiTeikyoOtherGaku, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShisanHyokaEkiGaku1, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShisanHyokaEkiGaku2, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShisanHyokaSonGaku1, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShisanHyokaSonGaku2, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiRiekiTotal1, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiRiekiTotal2, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiKurikoshiKessonGaku1, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiKurikoshiKessonGaku2, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiKessonGaku1, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiKessonGaku2, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiSashihikiKessonGaku1, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiSashihikiKessonGaku2, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShotokuSashihikiTotal1, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShotokuSashihikiTotal2, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiTokiKojoGaku1, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiTokiKojoGaku2, saiseiFlg)

        UIUtil.SetEnable(lblSaimuMenjoRiekiUchiwake2, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiSaimuMenjoGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShizaiTeikyoGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShizaiTeikyoOtherGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShisanHyokaEkiGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShisanHyokaSonGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiRiekiTotalNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiKurikoshiKessonGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiKessonGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiSashihikiKessonGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiShotokuSashihikiTotalNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiTokiKojoGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblSaiseiKessonJogaiGakuNo, saiseiFlg)
        UIUtil.SetEnable(lblEn2_1, saiseiFlg)
        UIUtil.SetEnable(lblEn2_2, saiseiFlg)

        ' The Saisei text boxes use the same pattern: entry amounts get no TextState, and totals
        ' get Fixed.
        UIUtil.SetEnable(txtSaiseiSaimuMenjoGaku, saiseiFlg)
        UIUtil.SetEnable(txtSaiseiShizaiTeikyoGaku, saiseiFlg)
        UIUtil.SetEnable(txtSaiseiShizaiTeikyoOtherGaku, saiseiFlg)

        UIUtil.SetEnable(txtSaiseiShisanHyokaEkiGaku, saiseiFlg)
        UIUtil.SetEnable(txtSaiseiShisanHyokaSonGaku, saiseiFlg)

        UIUtil.SetEnable(txtSaiseiRiekiTotal, saiseiFlg, UIUtil.TextState.Fixed)
        UIUtil.SetEnable(txtSaiseiKurikoshiKessonGaku, saiseiFlg)
        UIUtil.SetEnable(txtSaiseiKessonGaku, saiseiFlg, UIUtil.TextState.Fixed)
        UIUtil.SetEnable(txtSaiseiSashihikiKessonGaku, saiseiFlg, UIUtil.TextState.Fixed)

        ' When the Saisei group is being disabled, txtSaiseiShotokuSashihikiTotal is first put
        ' into the result text state. After that, SetEnable below is still called for it.
        If Not saiseiFlg Then
            Call UIUtil.SetResultTextState(txtSaiseiShotokuSashihikiTotal)
        End If
        ' The text box's state depends on SaiseiShotokuSashihikiTotalKbn of element 0 of
        ' M_HtsB07x03. A False value passes TextState.Result and a True value passes
        ' TextState.Modified, so this line needs that element to exist when Obj_Control runs.
        If Not ShinkokushoInputData.HtsB07x03Data.M_HtsB07x03(0).SaiseiShotokuSashihikiTotalKbn Then
            UIUtil.SetEnable(txtSaiseiShotokuSashihikiTotal, saiseiFlg, UIUtil.TextState.Result)
        Else
            UIUtil.SetEnable(txtSaiseiShotokuSashihikiTotal, saiseiFlg, UIUtil.TextState.Modified)
        End If
        UIUtil.SetEnable(txtSaiseiTokiKojoGaku, saiseiFlg, UIUtil.TextState.Fixed)
        ' This uses the same fiscal-year cutoff as the Kosei block, so both groups' KessonJogai
        ' rows turn on or off under one rule. Before the cutoff, txtSaiseiKessonJogaiGaku is
        ' disabled even when saiseiFlg is True.
        If UserContext.Komonsaki.FromJigyoNendo < DateValue("2012/04/01") Then
            UIUtil.SetEnable(lblSaiseiKessonJogaiGaku1, False)
            UIUtil.SetEnable(lblSaiseiKessonJogaiGaku2, False)
            UIUtil.SetEnable(lblSaiseiKessonJogaiGaku3, False)
            UIUtil.SetEnable(lblSaiseiKessonJogaiGakuNo, False)
            UIUtil.SetEnable(txtSaiseiKessonJogaiGaku, False)
        Else
            UIUtil.SetEnable(lblSaiseiKessonJogaiGaku1, saiseiFlg)
            UIUtil.SetEnable(lblSaiseiKessonJogaiGaku2, saiseiFlg)
            UIUtil.SetEnable(lblSaiseiKessonJogaiGaku3, saiseiFlg)
            UIUtil.SetEnable(lblSaiseiKessonJogaiGakuNo, saiseiFlg)
            UIUtil.SetEnable(txtSaiseiKessonJogaiGaku, saiseiFlg, UIUtil.TextState.Fixed)
        End If

    End Sub

    ''' <summary>
    ''' Empties all twelve Kosei text boxes, including the Fixed totals and txtKoseiKessonJogaiGaku,
    ''' only when koseiFlg is False. A True flag leaves every value as it is.
    ''' </summary>
    Private Sub KoseiTextClear(koseiFlg As Boolean)

        If Not koseiFlg Then
            txtKoseiSaimuMenjoGaku.Clear()
            txtKoseiShizaiTeikyoGaku.Clear()
            txtKoseiShizaiTeikyoOtherGaku.Clear()
            txtKoseiShisanHyokaEkiGaku.Clear()
            txtKoseiShisanHyokaSonGaku.Clear()
            txtKoseiJunHyokaEkiGaku.Clear()
            txtKoseiRiekiTotal.Clear()
            txtKoseiKurikoshiKessonGaku.Clear()
            txtKoseiKessonGaku.Clear()
            txtKoseiSashihikiKessonGaku.Clear()
            txtKoseiTokiKojoGaku.Clear()
            txtKoseiKessonJogaiGaku.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Empties all twelve Saisei text boxes only when saiseiFlg is False. This includes
    ''' txtSaiseiShotokuSashihikiTotal, whose state Obj_Control sets later from the stored Kbn flag.
    ''' </summary>
    Private Sub SaiseiTextClear(saiseiFlg As Boolean)

        If Not saiseiFlg Then

            txtSaiseiSaimuMenjoGaku.Clear()
            txtSaiseiShizaiTeikyoGaku.Clear()
            txtSaiseiShizaiTeikyoOtherGaku.Clear()
            txtSaiseiShisanHyokaEkiGaku.Clear()
            txtSaiseiShisanHyokaSonGaku.Clear()
            txtSaiseiRiekiTotal.Clear()
            txtSaiseiKurikoshiKessonGaku.Clear()
            txtSaiseiKessonGaku.Clear()
            txtSaiseiSashihikiKessonGaku.Clear()
            txtSaiseiShotokuSashihikiTotal.Clear()
            txtSaiseiTokiKojoGaku.Clear()
            txtSaiseiKessonJogaiGaku.Clear()

        End If
    End Sub

End Class
