Partial Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    '''<summary>
    '''この呼び出しは、Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance283 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance284 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB04Kani))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlHojinShotokuCalcKani
        '
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine76)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine66)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine67)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine39)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine40)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine15)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine17)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblYakuinKyuyoFusannyugakuOther)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblYakuinKyuyoFusannyugaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblYakuinKyuyoFusannyugaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtTokiRiekiKessonHaito)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblEn3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanFusannyugaku3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanFutaiZei3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblItenShisanJoto2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanJigyoZeigaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanFutaiZei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine79)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine85)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.dgdKasan)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKifuFusannyugaku3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanKurimodoshiKanpuKin3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanFusannyugaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtTokiRiekiKessonGaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtItenShisanJoto3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtShotokuKessonGaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtShotokuKessonGaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtTokiKojoGaku3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtTokiKojoGaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtSashihikiKei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtSashihikiKei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtItenShisanJoto1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTokiKojoGakuAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblShotokuKessonGakuAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblShotokuKessonGaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblShotokuKessonGaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTokiKojoGaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblSashihikiKeiAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblSashihikiKei3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblItenShisanJotoAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblItenShisanJoto3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine78)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblItenShisanJoto1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblSokeiAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtSokei32)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtSokei31)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtSokei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtSokei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblSokei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblSokei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGokei32)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGokei31)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGokei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGokei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGokeiAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGokei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGokei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGaikokuHojinZei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKojoShotokuZei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKifuFusannyugaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGaikokuHojinZeiOther)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKojoShotokuZeiOther)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKifuFusannyugakuOther)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGaikokuHojinZei3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKojoShotokuZei5)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKifuFusannyugaku3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGaikokuHojinZei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKifuFusannyugaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKariKeiAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKariKei31)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKariKei32)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKariKei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKariKei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKariKei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine62)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKariKei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanKagonoKanpuKin2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanKurimodoshiKanpuKin3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanFusannyugaku3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanShokeiAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanShokei31)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanShokei32)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanShokei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanShokei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanJigyoZeigaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanJigyoZeigaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanKurimodoshiKanpuKin1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanKagonoKanpuKin1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanFusannyugaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanShokei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine32)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanJigyoZeigaku3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanFusannyugaku4)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanForeign4)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanKagonoKanpuKin3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanShokei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine37)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine38)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanFusannyugaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanKagonoKanpuKin1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanKurimodoshiKanpuKin1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanJigyoZeigaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanNinyoGaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanNinyoGaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanNinyoGaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtGensanNinyoGaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine41)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasan)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanFutaiZeiOther)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanFusannyugakuOther)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanShokei31)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanShokei31)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanShokei32)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanShokyakuChokagaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanShokyakuChokagaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanShokei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanShokei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanFusannyugaku)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanShichosonZei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanShichosonZei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanFutaiZei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanNozeiJutoKin1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanNozeiJutoKin2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine26)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanShichosonZei3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanNozeiJutoKin2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanFutaiZei3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanShokyakuChokagaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanFusannyugaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanShokei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine22)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine20)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine19)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanNozeiJutoKin1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanFutaiZei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanShokyakuChokagaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanFusannyugaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanHojinZei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanHojinZei3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtKasanHojinZei2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTokiRiekiKessonOther)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTokiRiekiKessonGaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTokiRiekiKessonGaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTokiRiekiKessonHaito)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtTokiRiekiKessonOther)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine18)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine16)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine8)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtTokiRiekiKessonGaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine10)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine4)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine94)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensan)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLabel3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLabel2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblEn1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblEn2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanShichosonZei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine34)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine54)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine45)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine44)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine43)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine25)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine52)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine51)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine49)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine53)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine61)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine59)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine48)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine47)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine60)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine57)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine71)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine70)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine91)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.txtYakuinKyuyoFusannyugaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine33)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine36)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanForeign3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine88)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine87)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine89)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine127)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine126)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblGensanJuzo1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine24)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine50)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTusanEkikin4)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKessonKinSonkinSannyugaku4)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKessonKinSonkinSannyugaku2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKessonKinSonkinSannyugaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTusanEkikin2)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTusanEkikin1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblTsusanKasangaku1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblKasanShokei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.lblSashihikiKei1)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine90)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine68)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine46)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine56)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine92)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine80)
        Me.pnlHojinShotokuCalcKani.Controls.Add(Me.JalnorexLine81)
        Me.pnlHojinShotokuCalcKani.Location = New System.Drawing.Point(4, 177)
        Me.pnlHojinShotokuCalcKani.Name = "pnlHojinShotokuCalcKani"
        Me.pnlHojinShotokuCalcKani.Size = New System.Drawing.Size(848, 330)
        Me.pnlHojinShotokuCalcKani.TabIndex = 2
        '
        'lblKumiaiSonshitsuGaku2
        '
        Appearance283.TextVAlignAsString = "Middle"
        Me.lblKumiaiSonshitsuGaku2.Appearance = Appearance283
        Me.lblKumiaiSonshitsuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKumiaiSonshitsuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKumiaiSonshitsuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKumiaiSonshitsuGaku2.JustifyFull = True
        Me.lblKumiaiSonshitsuGaku2.Location = New System.Drawing.Point(6, 1459)
        Me.lblKumiaiSonshitsuGaku2.Name = "lblKumiaiSonshitsuGaku2"
        Me.lblKumiaiSonshitsuGaku2.Size = New System.Drawing.Size(316, 14)
        Me.lblKumiaiSonshitsuGaku2.TabIndex = 1703
        Me.lblKumiaiSonshitsuGaku2.Text = "組合等損失超過合計額の損金算入額"
        '
        'txtSonkinSannyuKumiaiSonshitsugakuRyuho
        '
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.BackColor = System.Drawing.Color.White
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Location = New System.Drawing.Point(491, 1450)
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Name = "txtSonkinSannyuKumiaiSonshitsugakuRyuho"
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Size = New System.Drawing.Size(128, 20)
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.TabIndex = 19
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho.Value = Nothing
        '
        'txtSonkinSannyuKumiaiSonshitsugakuSogaku
        '
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Location = New System.Drawing.Point(355, 1450)
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Name = "txtSonkinSannyuKumiaiSonshitsugakuSogaku"
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.ReadOnly = True
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Size = New System.Drawing.Size(128, 20)
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.TabIndex = 19
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.TabStop = False
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku.Value = Nothing
        '
        'lblKumiaiSonshitsuGaku3
        '
        Appearance284.TextHAlignAsString = "Center"
        Appearance284.TextVAlignAsString = "Middle"
        Me.lblKumiaiSonshitsuGaku3.Appearance = Appearance284
        Me.lblKumiaiSonshitsuGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKumiaiSonshitsuGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKumiaiSonshitsuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKumiaiSonshitsuGaku3.Location = New System.Drawing.Point(328, 1450)
        Me.lblKumiaiSonshitsuGaku3.Name = "lblKumiaiSonshitsuGaku3"
        Me.lblKumiaiSonshitsuGaku3.Size = New System.Drawing.Size(20, 22)
        Me.lblKumiaiSonshitsuGaku3.TabIndex = 1704
        Me.lblKumiaiSonshitsuGaku3.Text = "32"
        Me.lblKumiaiSonshitsuGaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKumiaiSonshitsuGaku1
        '
        Appearance290.TextVAlignAsString = "Middle"
        Me.lblKumiaiSonshitsuGaku1.Appearance = Appearance290
        Me.lblKumiaiSonshitsuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKumiaiSonshitsuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKumiaiSonshitsuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKumiaiSonshitsuGaku1.JustifyFull = True
        Me.lblKumiaiSonshitsuGaku1.Location = New System.Drawing.Point(6, 1446)
        Me.lblKumiaiSonshitsuGaku1.Name = "lblKumiaiSonshitsuGaku1"
        Me.lblKumiaiSonshitsuGaku1.Size = New System.Drawing.Size(316, 14)
        Me.lblKumiaiSonshitsuGaku1.TabIndex = 1702
        Me.lblKumiaiSonshitsuGaku1.Text = "組合等損失額の損金不算入額又は"
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftToRight_Thin
        Me.JalnorexLine74.Location = New System.Drawing.Point(1, 1474)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(827, 1)
        Me.JalnorexLine74.TabIndex = 1699
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopToBottom_Thick
        Me.JalnorexLine9.Location = New System.Drawing.Point(694, 2)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 1945)
        Me.JalnorexLine9.TabIndex = 86
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftToRight_Thin
        Me.JalnorexLine29.Location = New System.Drawing.Point(1, -1)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine29.TabIndex = 73
        Me.JalnorexLine29.TabStop = False
        '
        'lblTokiKojoGaku3
        '
        Appearance294.TextHAlignAsString = "Center"
        Appearance294.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku3.Appearance = Appearance294
        Me.lblTokiKojoGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku3.Location = New System.Drawing.Point(328, 1768)
        Me.lblTokiKojoGaku3.Name = "lblTokiKojoGaku3"
        Me.lblTokiKojoGaku3.Size = New System.Drawing.Size(20, 42)
        Me.lblTokiKojoGaku3.TabIndex = 1698
        Me.lblTokiKojoGaku3.Text = "44"
        '
        'lblTsusangensanAsterisk
        '
        Appearance296.TextHAlignAsString = "Center"
        Appearance296.TextVAlignAsString = "Middle"
        Me.lblTsusangensanAsterisk.Appearance = Appearance296
        Me.lblTsusangensanAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusangensanAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusangensanAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusangensanAsterisk.Location = New System.Drawing.Point(625, 815)
        Me.lblTsusangensanAsterisk.Name = "lblTsusangensanAsterisk"
        Me.lblTsusangensanAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblTsusangensanAsterisk.TabIndex = 1697
        Me.lblTsusangensanAsterisk.Text = "※"
        '
        'lblTsusanGensangaku2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTsusanGensangaku2.Appearance = Appearance3
        Me.lblTsusanGensangaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanGensangaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanGensangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanGensangaku2.Location = New System.Drawing.Point(328, 815)
        Me.lblTsusanGensangaku2.Name = "lblTsusanGensangaku2"
        Me.lblTsusanGensangaku2.Size = New System.Drawing.Size(20, 22)
        Me.lblTsusanGensangaku2.TabIndex = 1696
        Me.lblTsusanGensangaku2.Text = "20"
        '
        'lblTsusankasanAsterisk
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTsusankasanAsterisk.Appearance = Appearance4
        Me.lblTsusankasanAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusankasanAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusankasanAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusankasanAsterisk.Location = New System.Drawing.Point(624, 258)
        Me.lblTsusankasanAsterisk.Name = "lblTsusankasanAsterisk"
        Me.lblTsusankasanAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblTsusankasanAsterisk.TabIndex = 1695
        Me.lblTsusankasanAsterisk.Text = "外　※"
        '
        'lblTsusanKasangaku2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTsusanKasangaku2.Appearance = Appearance5
        Me.lblTsusanKasangaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanKasangaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanKasangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanKasangaku2.Location = New System.Drawing.Point(329, 256)
        Me.lblTsusanKasangaku2.Name = "lblTsusanKasangaku2"
        Me.lblTsusanKasangaku2.Size = New System.Drawing.Size(20, 22)
        Me.lblTsusanKasangaku2.TabIndex = 1694
        Me.lblTsusanKasangaku2.Text = "9"
        '
        'dgdGensan
        '
        Me.dgdGensan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdGensan.Controls.Add(Me.shtGensan)
        Me.dgdGensan.KeepHighlighted = False
        Me.dgdGensan.Location = New System.Drawing.Point(33, 840)
        Me.dgdGensan.Name = "dgdGensan"
        Me.dgdGensan.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdGensan.ShowTabs = False
        Me.dgdGensan.Size = New System.Drawing.Size(795, 240)
        Me.dgdGensan.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGensan.TabIndex = 13
        '
        'shtGensan
        '
        Me.shtGensan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGensan.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtGensan.Data = CType(resources.GetObject("shtGensan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGensan.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Kaisetsu
        Me.shtGensan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGensan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGensan.Location = New System.Drawing.Point(0, 0)
        Me.shtGensan.Name = "shtGensan"
        Me.shtGensan.Size = New System.Drawing.Size(778, 240)
        Me.shtGensan.TabIndex = 0
        Me.shtGensan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTsusanGensangaku1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTsusanGensangaku1.Appearance = Appearance1
        Me.lblTsusanGensangaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanGensangaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanGensangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanGensangaku1.JustifyFull = True
        Me.lblTsusanGensangaku1.Location = New System.Drawing.Point(36, 812)
        Me.lblTsusanGensangaku1.Name = "lblTsusanGensangaku1"
        Me.lblTsusanGensangaku1.Size = New System.Drawing.Size(288, 26)
        Me.lblTsusanGensangaku1.TabIndex = 1693
        Me.lblTsusanGensangaku1.Text = "通 算 法 人 に 係 る 減 算 額"
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftToRight_Thin
        Me.JalnorexLine106.Location = New System.Drawing.Point(32, 839)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine106.TabIndex = 1692
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftToRight_Thin
        Me.JalnorexLine14.Location = New System.Drawing.Point(32, 809)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine14.TabIndex = 1691
        Me.JalnorexLine14.TabStop = False
    End Sub

End Class
