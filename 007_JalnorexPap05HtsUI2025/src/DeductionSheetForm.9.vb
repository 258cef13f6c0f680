' Loads the first row of the deduction data in ShinkokushoInputData into this form's amount text
' boxes, one column per box, through HtsCommon.SetNValue. Data flows only from the row to the
' controls, and nothing here writes back to the row. When the load comes from a page selection,
' per-field flag columns on the same row also decide whether a few result boxes may be edited or
' overwritten. On any other call only the values change, and those boxes keep whatever edit state
' they already had.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Fills the form from M_HtsB04 row 0. isPageSelect controls whether the edit-state and
    ''' overwrite settings near the end are refreshed as well. A caller that only refreshes values
    ''' after a recalculation can pass False, which leaves the user's current edit states alone.
    ''' </summary>
    Private Sub SetDataB04x(ByVal isPageSelect As Boolean)
        ' Only the first row is ever read. When the collection is empty the whole body is skipped,
        ' so the controls keep their previous values and states instead of being cleared, and
        ' Item(0) is never reached on an empty list.
        If 0 < Me.ShinkokushoInputData.HtsB04Data.M_HtsB04.Count Then
            ' Every read below goes through this one row reference, so all boxes show values from
            ' the same record.
            With Me.ShinkokushoInputData.HtsB04Data.M_HtsB04.Item(0)
                ' Each call pairs one box with one column. Boxes ending in 1 take the Sogaku
                ' column, 2 the Ryuho column, and 3 the ShagaiKingaku column. In the four-column
                ' total rows, 31 takes ShagaiKingakuSotogaki and 32 takes ShagaiKingaku.
                HtsCommon.SetNValue(txtNozeiJutoKin, .NTokiriekiNozeiJuto)
                HtsCommon.SetNValue(txtTokiRiekiKessonGaku1, .NTokiriekiSogaku)
                HtsCommon.SetNValue(txtTokiRiekiKessonGaku2, .NTokiriekiRyuho)
                HtsCommon.SetNValue(txtTokiRiekiKessonHaito, .NTokiriekiShagaiHaito)
                HtsCommon.SetNValue(txtTokiRiekiKessonOther, .NTokiriekiShagaiOther)
                HtsCommon.SetNValue(txtKasanHojinZei1, .NSonkinSannyuHojinZeiSogaku)
                HtsCommon.SetNValue(txtKasanHojinZei2, .NSonkinSannyuHojinZeiRyuho)
                HtsCommon.SetNValue(txtKasanShichosonZei1, .NSonkinSannyuDofukemminZeiSogaku)
                HtsCommon.SetNValue(txtKasanShichosonZei2, .NSonkinSannyuDofukemminZeiRyuho)
                HtsCommon.SetNValue(txtKasanNozeiJutoKin1, .NSonkinSannyuNozeiJutoKinSogaku)
                HtsCommon.SetNValue(txtKasanNozeiJutoKin2, .NSonkinSannyuNozeiJutoKinRyuho)
                HtsCommon.SetNValue(txtKasanFutaiZei1, .NSonkinSannyuFutaizeiSogaku)
                HtsCommon.SetNValue(txtKasanFutaiZei3, .NSonkinSannyuFutaizeiShagaiKingaku)
                HtsCommon.SetNValue(txtKasanShokyakuChokagaku1, .NShokyakuChokagakuSogaku)
                HtsCommon.SetNValue(txtKasanShokyakuChokagaku2, .NShokyakuChokagakuRyuho)
                HtsCommon.SetNValue(txtYakuinKyuyoFusannyugaku1, .NSonkinFusannyuYakuinKyuyoSogaku)
                HtsCommon.SetNValue(txtYakuinKyuyoFusannyugaku3, .NSonkinFusannyuYakuinKyuyoShagaiKingaku)
                HtsCommon.SetNValue(txtKasanFusannyugaku1, .NSonkinFusannyuKousaihiSogaku)
                HtsCommon.SetNValue(txtKasanFusannyugaku3, .NSonkinFusannyuKousaihiShagaiKingaku)
                ' These subtotal boxes receive the stored NKasanTotal columns rather than a sum of
                ' the boxes above. So if the row's totals are stale, the screen shows them as they
                ' are.
                HtsCommon.SetNValue(txtKasanShokei1, .NKasanTotalSogaku)
                HtsCommon.SetNValue(txtKasanShokei2, .NKasanTotalRyuho)
                HtsCommon.SetNValue(txtKasanShokei31, .NKasanTotalShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtKasanShokei32, .NKasanTotalShagaiKingaku)
                ' The reduction section follows the same suffix pattern as the addition section
                ' above. For example, txtGensanFusannyugaku1 gets the Sogaku column and
                ' txtGensanFusannyugaku3 the ShagaiKingaku column, and no Ryuho box exists for
                ' that line.
                HtsCommon.SetNValue(txtGensanNinyoGaku1, .NTokininnyoGenkashokyakugakuSogaku)
                HtsCommon.SetNValue(txtGensanNinyoGaku2, .NTokininnyoGenkashokyakugakuRyuho)
                HtsCommon.SetNValue(txtGensanJigyoZeigaku1, .NNozeiJutoJigyoZeiSogaku)
                HtsCommon.SetNValue(txtGensanJigyoZeigaku2, .NNozeiJutoJigyoZeiRyuho)
                HtsCommon.SetNValue(txtGensanFusannyugaku1, .NEkikinFusannyuUketorihaitoSogaku)
                HtsCommon.SetNValue(txtGensanFusannyugaku3, .NEkikinFusannyuUketorihaitoShagaiKingaku)
                HtsCommon.SetNValue(txtGensanForeign1, .NEkikinFusannyuForeignSogaku)
                HtsCommon.SetNValue(txtGensanForeign3, .NEkikinFusannyuForeignShagaiKingaku)
                HtsCommon.SetNValue(txtGensanJuzo1, .NEkikinFusannyuJuzoSogaku)
                HtsCommon.SetNValue(txtGensanJuzo3, .NEkikinFusannyuJuzoShagaiKingaku)
                HtsCommon.SetNValue(txtGensanTekikakuGenbutsu1, .NEkikinFusannyuTekikakuGenbutsuSogaku)
                HtsCommon.SetNValue(txtGensanTekikakuGenbutsu3, .NEkikinFusannyuTekikakuGenbutsuShagaiKingaku)
                HtsCommon.SetNValue(txtGensanKagonoKanpuKin1, .NHojinZeiChukanKampuSogaku)
                HtsCommon.SetNValue(txtGensanKagonoKanpuKin2, .NHojinZeiChukanKampuRyuho)
                HtsCommon.SetNValue(txtGensanKurimodoshiKanpuKin1, .NKurimodoshiKampuSogaku)
                HtsCommon.SetNValue(txtGensanKurimodoshiKanpuKin3, .NKurimodoshiKampuShagaiKingaku)
                ' Reduction subtotals, like the addition subtotals, come straight from the
                ' NGenzanTotal columns, with the outside-amount split into the Sotogaki and plain
                ' parts.
                HtsCommon.SetNValue(txtGensanShokei1, .NGenzanTotalSogaku)
                HtsCommon.SetNValue(txtGensanShokei2, .NGenzanTotalRyuho)
                HtsCommon.SetNValue(txtGensanShokei31, .NGenzanTotalShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtGensanShokei32, .NGenzanTotalShagaiKingaku)
                ' Two separate running-total blocks are shown. NKariTotal columns fill the
                ' txtKariKei boxes, and NKariTotal2 columns fill txtKariTotal2x after the
                ' related-party interest lines in between. Neither total is computed on this form.
                HtsCommon.SetNValue(txtKariKei1, .NKariTotalSogaku)
                HtsCommon.SetNValue(txtKariKei2, .NKariTotalRyuho)
                HtsCommon.SetNValue(txtKariKei31, .NKariTotalShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtKariKei32, .NKariTotalShagaiKingaku)
                HtsCommon.SetNValue(txtKanrenshaShiharaiRishiSonkinFusannyu1, .NKanrenshaShiharaiRishiSonkinFusannyuSogaku)
                HtsCommon.SetNValue(txtKanrenshaShiharaiRishiSonkinFusannyu3, .NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku)
                HtsCommon.SetNValue(txtChokaRishiSonkinSannyu1, .NChokaRishiSonkinSannyuSogaku)
                HtsCommon.SetNValue(txtChokaRishiSonkinSannyu3, .NChokaRishiSonkinSannyuShagaiKingaku)
                HtsCommon.SetNValue(txtKariTotal21, .NKariTotal2Sogaku)
                HtsCommon.SetNValue(txtKariTotal22, .NKariTotal2Ryuho)
                HtsCommon.SetNValue(txtKariTotal231, .NKariTotal2ShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtKariTotal232, .NKariTotal2ShagaiKingaku)
                HtsCommon.SetNValue(txtKifuFusannyuGaku1, .NSonkinFusannyuKifukinSogaku)
                HtsCommon.SetNValue(txtKifuFusannyuGaku3, .NSonkinFusannyuKifukinShagaiKingaku)
                ' Boxes whose names spell out the full column already match the column one for
                ' one, so the numeric suffix rule does not apply to them.
                HtsCommon.SetNValue(txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku, .NOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku)
                HtsCommon.SetNValue(txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku, .NOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku)
                HtsCommon.SetNValue(txtKojoShotokuZei1, .NKojoShotokuZeiSogaku)
                HtsCommon.SetNValue(txtKojoShotokuZei3, .NKojoShotokuZeiShagaiKingaku)
                HtsCommon.SetNValue(txtGaikokuHojinZei1, .NKojoForeignHojinZeiSogaku)
                HtsCommon.SetNValue(txtGaikokuHojinZei3, .NKojoForeignHojinZeiShagaiKingaku)
                HtsCommon.SetNValue(txtForeignShotokuZeiSogaku, .NForeignShotokuZeiSogaku)
                HtsCommon.SetNValue(txtForeignShotokuZeiShagaiKingaku, .NForeignShotokuZeiShagaiKingaku)
                HtsCommon.SetNValue(txtKumiaiSonshitsuGaku1, .NSonkinSannyuKumiaiSonshitsugakuSogaku)
                HtsCommon.SetNValue(txtKumiaiSonshitsuGaku2, .NSonkinSannyuKumiaiSonshitsugakuRyuho)
                HtsCommon.SetNValue(txtTaigaisenpaku1, .NTaigaisenpakuSonkinEkikinSogaku)
                HtsCommon.SetNValue(txtTaigaisenpaku3, .NTaigaisenpakuSonkinEkikinShagaiKingaku)
                ' The grand total row again uses four stored columns: Sogaku, Ryuho, and the two
                ' outside-amount parts, each going to its own box.
                HtsCommon.SetNValue(txtGokei1, .NTotalSogaku)
                HtsCommon.SetNValue(txtGokei2, .NTotalRyuho)
                HtsCommon.SetNValue(txtGokei31, .NTotalShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtGokei32, .NTotalShagaiKingaku)
                HtsCommon.SetNValue(txtKeiyakuHaito1, .NEkikinsannyuKeiyakuHaitoSogaku)
                HtsCommon.SetNValue(txtKeiyakuHaito2, .NEkikinsannyuKeiyakuHaitoRyuho)
                HtsCommon.SetNValue(txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku, .NChukanKurimodoshiKampuSaigaiKessonEkikinSogaku)
                HtsCommon.SetNValue(txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku, .NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku)
                HtsCommon.SetNValue(txtShiharaiHaito1, .NTokuteiMokutekiShiharaihaitoSonkinsannyuSogaku)
                HtsCommon.SetNValue(txtShiharaiHaito2, .NTokuteiMokutekiShiharaihaitoSonkinsannyuRyuho)
                HtsCommon.SetNValue(txtItenShisanJoto1, .NItenShisanJotoRiekiSogaku)
                HtsCommon.SetNValue(txtItenShisanJoto3, .NItenShisanJotoRiekiShagaiKingaku)
                ' The difference total also fills four boxes. Its two outside-amount boxes,
                ' txtSashihikiKei31 and 32, are the ones whose edit state is set below on page
                ' selection.
                HtsCommon.SetNValue(txtSashihikiKei1, .NSashihikiTotalSogaku)
                HtsCommon.SetNValue(txtSashihikiKei2, .NSashihikiTotalRyuho)
                HtsCommon.SetNValue(txtSashihikiKei31, .NSashihikiTotalShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtSashihikiKei32, .NSashihikiTotalShagaiKingaku)
                ' These boxes are named after the loss-carryforward columns and map to them one
                ' for one, including a separate four-part difference total that is distinct from
                ' txtSashihikiKei.
                HtsCommon.SetNValue(txtKessonKinSonkinSannyugaku, .NKessonKinSonkinSannyugaku)
                HtsCommon.SetNValue(txtKessonKinSonkinSannyugakuShagaiKingaku, .NKessonKinSonkinSannyugakuShagaiKingaku)
                HtsCommon.SetNValue(txtKessonKinSashihikiTotalSogaku, .NKessonKinSashihikiTotalSogaku)
                HtsCommon.SetNValue(txtKessonKinSashihikiTotalRyuho, .NKessonKinSashihikiTotalRyuho)
                HtsCommon.SetNValue(txtKessonKinSashihikiTotalShagaiKingakuSotogaki, .NKessonKinSashihikiTotalShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtKessonKinSashihikiTotalShagaiKingaku, .NKessonKinSashihikiTotalShagaiKingaku)
                HtsCommon.SetNValue(txtTokiKojoGaku1, .NKessonKinTokiKojogakuSogaku)
                HtsCommon.SetNValue(txtTokiKojoGaku3, .NKessonKinTokiKojogakuShagaiKingaku)
                ' Overall total row, filled from the NSokei columns with the same four-box layout
                ' as the other totals.
                HtsCommon.SetNValue(txtSokei1, .NSokeiSogaku)
                HtsCommon.SetNValue(txtSokei2, .NSokeiRyuho)
                HtsCommon.SetNValue(txtSokei31, .NSokeiShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtSokei32, .NSokeiShagaiKingaku)
                ' Here the box ending in 2 takes the ShagaiKingaku column and not Ryuho. The
                ' numeric suffix rule described above does not hold for this pair.
                HtsCommon.SetNValue(txtNewKoshoTankohiKojo1, .NShinKoshoTankoSpecialKojoSogaku)
                HtsCommon.SetNValue(txtNewKoshoTankohiKojo2, .NShinKoshoTankoSpecialKojoShagaiKingaku)
                HtsCommon.SetNValue(txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku, .NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku)
                HtsCommon.SetNValue(txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho, .NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho)
                HtsCommon.SetNValue(txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku, .NKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku)
                HtsCommon.SetNValue(txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho, .NKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho)
                ' This line has three boxes, for total, retained and outside amounts. It has no
                ' Sotogaki part.
                HtsCommon.SetNValue(txtSpecialKanjokuriireSonkinSannyugakuSogaku, .NSpecialKanjokuriireSonkinSannyugakuSogaku)
                HtsCommon.SetNValue(txtSpecialKanjokuriireSonkinSannyugakuRyuho, .NSpecialKanjokuriireSonkinSannyugakuRyuho)
                HtsCommon.SetNValue(txtSpecialKanjokuriireSonkinSannyugakuShagaiKingaku, .NSpecialKanjokuriireSonkinSannyugakuShagaiKingaku)
                HtsCommon.SetNValue(txtPatentJotoSpecialKojoSogaku, .NPatentJotoSpecialKojoSogaku)
                HtsCommon.SetNValue(txtPatentJotoSpecialKojoShagaiKingaku, .NPatentJotoSpecialKojoShagaiKingaku)
                HtsCommon.SetNValue(txtZanyoZaisan1, .NSonkinSannyuZanyoZaisanSogaku)
                HtsCommon.SetNValue(txtZanyoZaisan2, .NSonkinSannyuZanyoZaisanRyuho)
                ' The txtShotokuKessonGaku boxes are filled from the NShotokuKingaku columns, in
                ' the same four-part layout. Boxes 31 and 32 get their edit state from their own
                ' flags further down.
                HtsCommon.SetNValue(txtShotokuKessonGaku1, .NShotokuKingakuSogaku)
                HtsCommon.SetNValue(txtShotokuKessonGaku2, .NShotokuKingakuRyuho)
                HtsCommon.SetNValue(txtShotokuKessonGaku31, .NShotokuKingakuShagaiKingakuSotogaki)
                HtsCommon.SetNValue(txtShotokuKessonGaku32, .NShotokuKingakuShagaiKingaku)
                'ｸﾞﾚｰｽ是正対応 ===========================================

                If isPageSelect Then
                    ' The null test runs first so the flag is read only when the column holds a
                    ' value. A null or False flag gives NotEditing, and only a stored True gives
                    ' Enabled. For example, an empty flag column leaves txtKojoShotokuZei3 not
                    ' editable.
                    If Not .IsKojoShotokuZeiShagaiKingakuKbnNull AndAlso .KojoShotokuZeiShagaiKingakuKbn Then
                        UIUtil.SetResultTextState(txtKojoShotokuZei3, UIUtil.TextState.Enabled)
                    Else
                        UIUtil.SetResultTextState(txtKojoShotokuZei3, UIUtil.TextState.NotEditing)
                    End If
                    ' Unlike the surrounding boxes, these two take their IsOverWrite setting
                    ' directly from the flag columns, with no null test and no TextState switch.
                    Me.txtGaikokuHojinZei3.IsOverWrite = .KojoForeignHojinZeiShagaiKingakuKbn
                    Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.IsOverWrite = .ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn

                    ' The two outside-amount parts of the difference total each have their own
                    ' flag. So txtSashihikiKei31 can be Enabled while txtSashihikiKei32 stays
                    ' NotEditing, or the other way round.
                    If Not .IsSashihikiTotalShagaiKingakuSotogakiKbnNull AndAlso .SashihikiTotalShagaiKingakuSotogakiKbn Then
                        UIUtil.SetResultTextState(txtSashihikiKei31, UIUtil.TextState.Enabled)
                    Else
                        UIUtil.SetResultTextState(txtSashihikiKei31, UIUtil.TextState.NotEditing)
                    End If
                    ' Same rule for the plain outside amount: a null or False flag means
                    ' NotEditing, and only True means Enabled.
                    If Not .IsSashihikiTotalShagaiKingakuKbnNull AndAlso .SashihikiTotalShagaiKingakuKbn Then
                        UIUtil.SetResultTextState(txtSashihikiKei32, UIUtil.TextState.Enabled)
                    Else
                        UIUtil.SetResultTextState(txtSashihikiKei32, UIUtil.TextState.NotEditing)
                    End If

                    ' The income-amount Sotogaki box follows the same null-then-True test as the
                    ' difference total boxes above.
                    If Not .IsShotokuKingakuShagaiKingakuSotogakiKbnNull AndAlso .ShotokuKingakuShagaiKingakuSotogakiKbn Then
                        UIUtil.SetResultTextState(txtShotokuKessonGaku31, UIUtil.TextState.Enabled)
                    Else
                        UIUtil.SetResultTextState(txtShotokuKessonGaku31, UIUtil.TextState.NotEditing)
                    End If
                    ' This flag column name differs from its Sotogaki partner. It is used as it
                    ' stands, and both the null test and the flag read refer to that same name.
                    If Not .IsShotokuKingakuShagaiKingakuiKbnNull AndAlso .ShotokuKingakuShagaiKingakuiKbn Then
                        UIUtil.SetResultTextState(txtShotokuKessonGaku32, UIUtil.TextState.Enabled)
                    Else
                        UIUtil.SetResultTextState(txtShotokuKessonGaku32, UIUtil.TextState.NotEditing)
                    End If
                End If

                '=========================================================
            End With


        End If
    End Sub

End Class
