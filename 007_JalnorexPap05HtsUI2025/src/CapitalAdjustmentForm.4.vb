' Sets the page's initial control state from the first basic-info row and the user context.
' ControlEnable disables a large block of labels and input boxes when SeisanHojinKbn is "2", and
' always disables one further row. SetLabelText changes one label's text for years starting on or
' after 2025/04/01. SetCboJigyoYoshikiKbn shows or hides the cboJigyoYoshikiKbn selector, picks
' its index, and copies that index into the jigyoYoshikiKbn field. ControlEnable and
' SetCboJigyoYoshikiKbn both read M_HtsBasicInfo(0), so that collection must hold at least one row
' when they run.
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 調整を加えたコントロールなどを使用不能にする処理を記述します。
    ''' </summary>
    Private Sub ControlEnable()
        ' The literal comes first, so a Nothing SeisanHojinKbn compares as False and skips the
        ' block instead of raising an error. Any other value, such as "1", leaves every control in
        ' the block as it was.
        If "2".Equals(Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn) Then
            Me.lblShihontouKingakuKeisan.Enabled = False
            Me.lblShihontouKingaku1.Enabled = False
            ' Text boxes are disabled through UIUtil.SetEnable with TextState.Normal, while their
            ' caption and number labels are switched off directly, so each row is disabled as a
            ' unit.
            UIUtil.SetEnable(Me.txtShihontouKingaku, False, UIUtil.TextState.Normal)
            Me.lblShihontouKingakuNo.Enabled = False
            Me.lblTougaiJigyoNendoTsukisuu.Enabled = False
            Me.lblTsuki.Enabled = False
            UIUtil.SetEnable(Me.txtTougaiJigyoNendoTsukisuu, False, UIUtil.TextState.Normal)
            Me.lblTougaiJigyoNendoTsukisuuNo.Enabled = False
            Me.lblShihontouKeisan.Enabled = False
            Me.lblShihontouKeisan2.Enabled = False
            UIUtil.SetEnable(Me.txtShihontouKeisan, False, UIUtil.TextState.Normal)
            Me.lblShihontouKeisanNo.Enabled = False
            Me.lblShihontouKeisan3.Enabled = False
            Me.lblKojoGakuKei1.Enabled = False
            UIUtil.SetEnable(Me.txtKojoGakuKei, False, UIUtil.TextState.Normal)
            Me.lblKojoGakuKeiNo.Enabled = False
            Me.lblSashihiki1.Enabled = False
            UIUtil.SetEnable(Me.txtSashihiki, False, UIUtil.TextState.Normal)
            Me.lblSashihikiNo.Enabled = False
            Me.lblSashihiki2.Enabled = False
            Me.lblUchiUnder100000000.Enabled = False
            UIUtil.SetEnable(Me.txtUchiUnder1000Oku, False, UIUtil.TextState.Normal)
            Me.lblUchiUnder100000000No.Enabled = False
            Me.lblUchiUnder5000Oku2.Enabled = False
            Me.lblUchiUnder5000Oku1.Enabled = False
            Me.lblUchiUnder5000Oku3.Enabled = False
            Me.lblUchiUnder5000Oku5.Enabled = False
            Me.lblUchiUnder5000Oku6.Enabled = False
            UIUtil.SetEnable(Me.txtUchiUnder5000Oku, False, UIUtil.TextState.Normal)
            Me.lblUchiUnder5000OkuNo.Enabled = False
            Me.lblUchiUnder5000Oku4.Enabled = False
            Me.lblUchiUnder5000Oku7.Enabled = False
            Me.lblUchiUnder1Cho8.Enabled = False
            Me.lblUchiUnder1Cho1.Enabled = False
            Me.lblUchiUnder1Cho5.Enabled = False
            Me.lblUchiUnder1Cho2.Enabled = False
            Me.lblUchiUnder1Cho4.Enabled = False
            Me.lblUchiUnder1Cho3.Enabled = False
            UIUtil.SetEnable(Me.txtUchiUnder1Cho, False, UIUtil.TextState.Normal)
            Me.lblUchiUnder1ChoNo.Enabled = False
            Me.lblUchiUnder1Cho7.Enabled = False
            Me.lblUchiUnder1Cho6.Enabled = False
            Me.lblKazeiHyojunShihonKingaku1.Enabled = False
            UIUtil.SetEnable(Me.txtKazeiHyojunShihonKingaku, False, UIUtil.TextState.Normal)
            Me.lblKazeiHyojunShihonKingakuNo.Enabled = False

            Me.lblKbn.Enabled = False
            Me.lblKishuGenzai.Enabled = False
            Me.lblTokiGensho.Enabled = False
            Me.lblTokiZoka.Enabled = False
            Me.lblSashihikiKimatsu1.Enabled = False
            ' These labels are dimmed by setting ForeColor to Gray rather than through Enabled, so
            ' nothing in this method restores their colour; undoing the greyed look needs an
            ' explicit colour reset.
            Me.lblKishuGenzai2.ForeColor = Drawing.Color.Gray
            Me.lblTokiGensho2.ForeColor = Drawing.Color.Gray
            Me.lblTokiZoka2.ForeColor = Drawing.Color.Gray
            Me.lblSashihikiKimatsu3.ForeColor = Drawing.Color.Gray
            Me.lblSashihikiKimatsu2.ForeColor = Drawing.Color.Gray
            Me.lblSashihikiKimatsu4.ForeColor = Drawing.Color.Gray
            Me.lblSashihikiKimatsu5.ForeColor = Drawing.Color.Gray
            Me.lblSashihikiKimatsu6.ForeColor = Drawing.Color.Gray
            Me.lblShihonKingaku1.Enabled = False
            Me.lblNum01.Enabled = False
            UIUtil.SetEnable(Me.txtShihonKingakuKishu, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtShihonKingakuGensho, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtShihonKingakuZoka, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtShihonKingakuSashihiki, False, UIUtil.TextState.Normal)
            Me.lblShihonKingaku2.Enabled = False
            Me.lblShihonGassanKingaku1.Enabled = False
            Me.lblShihonGassanKingaku2.Enabled = False
            Me.lblNum02.Enabled = False
            UIUtil.SetEnable(Me.txtShihonGassanKishuGaku, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtShihonGassanGenshoGaku, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtShihonGassanZokaGaku, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtShihonGassanKimatsuGaku, False, UIUtil.TextState.Normal)
            Me.lblRenketsuShihon1.Enabled = False
            Me.lblNum03.Enabled = False
            UIUtil.SetEnable(Me.txtRenketsuShihonKishu, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtRenketsuShihonGensho, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtRenketsuShihonZoka, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtRenketsuShihonSashihiki, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(Me.txtGengakuRiyu, False, UIUtil.TextState.Normal)
            Me.lblGengakuRiyu1.Enabled = False
            Me.lblGengakuRiyu2.Enabled = False
            Me.lblKariTotal1.Enabled = False
            Me.lblKariTotal2.Enabled = False
            Me.lblKariTotalNo.Enabled = False
            UIUtil.SetEnable(Me.txtKariTotal, False, UIUtil.TextState.Normal)
            Me.lblKokunaiShotokuJugyoshaSu1.Enabled = False
            Me.lblKokunaiShotokuJugyoshaSu2.Enabled = False
            Me.lblKokunaiShotokuJugyoshaSuNo.Enabled = False
            UIUtil.SetEnable(Me.txtKokunaiShotokuJugyoshaSu, False, UIUtil.TextState.Normal)
            Me.lblKokunaiShunyuJugyoshaSu1.Enabled = False
            Me.lblKokunaiShunyuJugyoshaSu2.Enabled = False
            Me.lblKokunaiShunyuJugyoshaSuNo.Enabled = False
            UIUtil.SetEnable(Me.txtKokunaiShunyuJugyoshaSu, False, UIUtil.TextState.Normal)
            Me.lblKokunaiJugyoshaSuTotal1.Enabled = False
            Me.lblKokunaiJugyoshaSuTotal2.Enabled = False
            Me.lblKokunaiJugyoshaSuTotal3.Enabled = False
            Me.lblKokunaiJugyoshaSuTotal4.Enabled = False
            Me.lblKokunaiJugyoshaSuTotal5.Enabled = False
            Me.lblKokunaiJugyoshaSuTotalNo.Enabled = False
            UIUtil.SetEnable(Me.txtKokunaiJugyoshaSuTotal, False, UIUtil.TextState.Normal)
        End If
        ' This sits outside the If, so these two labels and their number label are disabled on
        ' every call, whatever SeisanHojinKbn holds.
        UIUtil.SetEnable(Me.lblKokunaiTokuteiGasJugyoshaSu1, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(Me.lblKokunaiTokuteiGasJugyoshaSu2, False, UIUtil.TextState.Normal)
        Me.lblKokunaiTokuteiGasJugyoshaSuNo.Enabled = False

    End Sub

    Private Sub SetLabelText()
        ' DateValue turns the fixed string into a Date, and the comparison is inclusive. A year
        ' starting exactly 2025/04/01 gets the new text. A year starting 2025/03/31 keeps whatever
        ' text the label already had, because there is no Else branch.
        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
            Me.lblKoyoShiKyuZokaGaku2.Text = "51"
        End If
    End Sub

    Private Sub SetCboJigyoYoshikiKbn()
        ' Index 0 is set first, so the value stored at the end is defined even when neither branch
        ' below matches.
        Me.cboJigyoYoshikiKbn.SelectedIndex = 0
        With Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            ' Equals is called on the field itself, so the field must hold a value here. The value
            ' "0" hides the selector and keeps index 0 without checking DenkiKyokyuGyoKbn.
            If .JigyoYoshikiKbn.Equals("0") Then
                Me.lblJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.Visible = False
            ' This is reached only when JigyoYoshikiKbn is not "0". A True DenkiKyokyuGyoKbn hides
            ' the selector and forces index 1, while False leaves the selector visible on index 0.
            ElseIf .DenkiKyokyuGyoKbn Then
                Me.lblJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.SelectedIndex = 1
            End If
        End With
        ' The field takes the index as it stands at this call. That is 0 for the hidden "0" case,
        ' 1 for the hidden DenkiKyokyuGyoKbn case, and 0 for the visible case.
        jigyoYoshikiKbn = Me.cboJigyoYoshikiKbn.SelectedIndex

    End Sub

End Class
