' Sets up the starting look of a capital-amount page in the tax-form tree. On load it greys out
' the special-provision labels and input boxes, and for one business-format case it also greys out
' the income-based capital rows. Labels that only need their colour changed get ForeColor Gray.
' Text boxes and the other labels go through UIUtil.SetEnable with False. SetLabelText compares
' the client's period with a fixed cutoff to choose the label wording and which of two alternate
' panels is shown.
Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Runs on the base form's Load event, so every control listed here starts out greyed no matter
    ''' what the data holds; anything that re-enables them has to run after this handler.
    ''' </summary>
    Private Sub frmHtsC06x05x02x03_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        UIUtil.SetEnable(lblTokHoufusoku9jyou1, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokureiShihonkin, False, UIUtil.TextState.Normal)
        ' Ordinal labels like this one are only recoloured, not passed to SetEnable, so their
        ' Enabled state stays as designed.
        lblTokureiShihonkinNo.ForeColor = Color.Gray
        UIUtil.SetEnable(txtTokureiShihonkin, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokHou9jyou1Gaku1, False, UIUtil.TextState.Normal)
        lblTokHou9jyou1GakuNo.ForeColor = Color.Gray
        UIUtil.SetEnable(txtTokHou9jyou1Gaku, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokHoufusoku9jyou5and39jyou, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokureiAmbunShihonkin, False, UIUtil.TextState.Normal)
        lblTokureiAmbunShihonkinKoban.ForeColor = Color.Gray
        UIUtil.SetEnable(lblEn4, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtTokureiAmbunShihonkin, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokureiKojoRate, False, UIUtil.TextState.Normal)
        lblTokureiKojoRateBunboKoban.ForeColor = Color.Gray
        UIUtil.SetEnable(txtTokureiKojoRateBunshi, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtTokureiKojoRateBunbo, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokureiChoboGaku, False, UIUtil.TextState.Normal)
        lblTokureiChoboGakuKoban.ForeColor = Color.Gray
        UIUtil.SetEnable(lblEn5, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtTokureiChoboGaku, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokureiShisanGaku, False, UIUtil.TextState.Normal)
        lblTokureiShisanGakuKoban.ForeColor = Color.Gray
        UIUtil.SetEnable(txtTokureiShisanGaku, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokureiKojoGaku, False, UIUtil.TextState.Normal)
        lblTokureiKojoGakuKoban.ForeColor = Color.Gray
        UIUtil.SetEnable(lblEn6, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtTokureiKojoGaku, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokHoufusoku9jyou23, False, UIUtil.TextState.Normal)

        UIUtil.SetEnable(lblTokHo9joShihonkinto1, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(lblTokHo9joShihonkinto2, False, UIUtil.TextState.Normal)
        lblTokHo9joShihonkinto3.ForeColor = Color.Gray
        lblTokHo9joShihonkinto4.ForeColor = Color.Gray
        lblTokHo9joShihonkintoKoban.ForeColor = Color.Gray
        UIUtil.SetEnable(lblEn8, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtTokHo9joShihonkinto, False, UIUtil.TextState.Normal)

        '政府の出資の金額又は取組資金の金額
        UIUtil.SetEnable(lblSeifuShushikin, False, UIUtil.TextState.Normal)
        lblSeifuShushikinKoban.ForeColor = Color.Gray
        UIUtil.SetEnable(txtSeifuShushikin, False, UIUtil.TextState.Normal)

        '法附則第９条第24項又は第26項に係る額
        UIUtil.SetEnable(lblTokHoufusoku9jyou23Gaku1, False, UIUtil.TextState.Normal)
        lblTokHoufusoku9jyou23Gaku2.ForeColor = Color.Gray
        lblTokHoufusoku9jyou23Gaku3.ForeColor = Color.Gray
        lblTokHoufusoku9jyou23Gaku4.ForeColor = Color.Gray
        UIUtil.SetEnable(lblTokHoufusoku9jyou23Gaku21, False, UIUtil.TextState.Normal)
        lblTokHoufusoku9jyou23Gaku22.ForeColor = Color.Gray
        lblTokHoufusoku9jyou23Gaku23.ForeColor = Color.Gray
        lblTokHoufusoku9jyou23Gaku24.ForeColor = Color.Gray
        lblTokHoufusoku9jyou23Gaku25.ForeColor = Color.Gray
        lblTokHoufusoku9jyou23GakuKoban.ForeColor = Color.Gray
        UIUtil.SetEnable(txtTokHoufusoku9jyou23Gaku, False, UIUtil.TextState.Normal)


        ' And does not short-circuit, so both conditions are always evaluated, and row 0 of
        ' M_HtsBasicInfo must exist or this line throws. JigyoYoshikiKbn is compared as the string
        ' "1". A value of "1" with DenkiKyokyuGyoKbn False greys the income-capital rows below. A
        ' value of "1" with True, or any other code, leaves them untouched.
        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" And
             Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = False Then

            UIUtil.SetEnable(lblNaiSyunyukingakuHoujin, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblShunyuShihonkin, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblNaiSihon2, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lbl24Ban, False, UIUtil.TextState.Normal)
            lblMaru24.ForeColor = Color.Gray
            lblNaiSihon4.ForeColor = Color.Gray

            UIUtil.SetEnable(lbl23Ban3, False, UIUtil.TextState.Normal)
            lblMaru23.ForeColor = Color.Gray
            lblNaiSihon3.ForeColor = Color.Gray
            UIUtil.SetEnable(lblNo1, False, UIUtil.TextState.Normal)
            ' Overwrite mode is turned off on this box before it is disabled; the other boxes keep
            ' their existing UseOverWrite setting.
            Me.txtShunyuShihonkin.UseOverWrite = False
            UIUtil.SetEnable(txtShunyuShihonkin, False, UIUtil.TextState.Normal)

            UIUtil.SetEnable(lblEn1, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblShunyuOtherShihon, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblShunyuOtherShihon2, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblNo2, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtShunyuOtherShihon, False, UIUtil.TextState.Normal)

            UIUtil.SetEnable(lblShunyuOtherKimatsuJigyosha, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblNo3, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtShunyuOtherKimatsuJigyosha, False, UIUtil.TextState.Normal)

            UIUtil.SetEnable(lblNin1, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblNo4, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(lblShunyuKimatsuJigyoshaTotal, False, UIUtil.TextState.Normal)
            ' Because the total box is included, all four income rows, entry and total alike, end
            ' up greyed in this case.
            UIUtil.SetEnable(txtShunyuKimatsuJigyoshaTotal, False, UIUtil.TextState.Normal)
        End If
    End Sub

    ''' <summary>
    ''' 適用期間に応じ、ラベルのテキストを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetLabelText()
        ' DateValue parses the literal using the current culture. The comparison is inclusive, so
        ' a ToJigyoNendo equal to the cutoff takes the newer wording and panel.
        If DateValue("2025/08/04") <= UserContext.Komonsaki.ToJigyoNendo Then
            ' Only this branch rewrites label text; in the Else branch the four labels keep their
            ' designer text.
            Me.lblTokHoufusoku9jyou5and39jyou.Text = _
                         "法附則第９条第４項から第７項まで及び第１８項関係"
            Me.lblTokHoufusoku9jyou23.Text = _
                         "法附則第９条第24項又は第26項関係"
            Me.lblTokHoufusoku9jyou23Gaku1.Text = _
                         "法附則第９条第24項又は第26項に係る額"
            Me.lblSeifuShushikin.Text = _
                           "政府の出資の金額又は取組資金の金額"

            ' The two panels are set as a pair, so exactly one version of the amount row is
            ' visible after each call.
            Me.pnlTokHoufusoku9jyou23GakuBefore.Visible = False
            Me.pnlTokHoufusoku9jyou23GakuAfter.Visible = True

        Else
            Me.pnlTokHoufusoku9jyou23GakuBefore.Visible = True
            Me.pnlTokHoufusoku9jyou23GakuAfter.Visible = False
        End If

    End Sub

End Class
