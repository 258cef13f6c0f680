Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.BaseGrid.Events
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.Events
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.MultiRow.Events

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase


#Region "メソッド"
    ''' <summary>
    ''' 選択した道府県に基づいて表示するデータを選択. 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cboToDoFuKenChanged() '次の道府県のレコードへ移動

        '選択された道府県名のコードが変われば、項目を入れ替える
        If TblHtsYoteiDofukenData.Count > 0 Then
            ' Fills every field on the page from the selected prefecture's row, plus client-wide
            ' values from the master and basic-info tables. An empty table leaves the page
            ' untouched.
            Dim i As Integer = 0

            ' The loop does not stop at the first matching row. If two rows carry the same
            ' prefecture code, each is applied in turn and the fields end up with the later row's
            ' values.
            For i = 0 To TblHtsYoteiDofukenData.Count - 1

                ' With no combo selection, arrListCode cannot be indexed. The method returns, and
                ' the fields keep whatever the previous prefecture left in them.
                If cboToDoFuKen.SelectedIndex = -1 Then
                    ' Returning here also skips the rows not yet checked, so one empty selection
                    ' ends the whole method, not just this iteration.
                    Return
                End If

                ' arrListCode is indexed by the combo position, so it must list prefecture codes
                ' in the same order as the combo entries.
                If TblHtsYoteiDofukenData(i).TodofukenCode.Equals(CStr(arrListCode(cboToDoFuKen.SelectedIndex))) Then

                    ' Header identifiers are copied as text. A null clears the field so nothing
                    ' carries over from the prefecture shown before.
                    If Not TblHtsYoteiDofukenData(i).IsSeiriNumberNull() Then
                        ' Header text fields are written through Text and cleared with an empty
                        ' string. The amount fields below are cleared by setting Value to Nothing
                        ' instead.
                        txtHeadSeiri.Text = TblHtsYoteiDofukenData(i).SeiriNumber
                    Else
                        txtHeadSeiri.Text = ""
                    End If

                    ' Like the other header fields, this test is called without parentheses. In VB
                    ' this is the same call as IsSeiriNumberNull() above.
                    If Not TblHtsYoteiDofukenData(i).IsJimushoNumberNull Then
                        txtHeadJimusho.Text = TblHtsYoteiDofukenData(i).JimushoNumber
                    Else
                        txtHeadJimusho.Text = ""
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsHojinNumberNull Then
                        txtHeadHojinNumber.Text = TblHtsYoteiDofukenData(i).HojinNumber
                    Else
                        txtHeadHojinNumber.Text = ""
                    End If

                    ' ShinokuKbn is copied verbatim as text, so whatever code the row stores is
                    ' what the header shows.
                    If Not TblHtsYoteiDofukenData(i).IsShinokuKbnNull Then
                        txtHeadShinkokuKbn.Text = TblHtsYoteiDofukenData(i).ShinokuKbn
                    Else
                        txtHeadShinkokuKbn.Text = ""
                    End If

                    '2019年度答申で追加 14.03
                    Dim M_HtsYoteiDofukenRow As HtsYoteiDofukenData.M_HtsYoteiDofukenRow

                    ' This lookup uses the key of office, client and prefecture rather than row i.
                    ' The field is cleared first, so a missing row or a null name leaves it empty
                    ' instead of showing the previous prefecture's value.
                    M_HtsYoteiDofukenRow = TblHtsYoteiDofukenData.FindByJimushoIDNaibuIDTodofukenCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CStr(arrListCode(cboToDoFuKen.SelectedIndex)))
                    txtHeadZeiJimusho.Text = ""
                    ' FindBy returns Nothing when no row has this key triple. The field cleared
                    ' just above then stays empty.
                    If Not M_HtsYoteiDofukenRow Is Nothing Then
                        If Not M_HtsYoteiDofukenRow.IsTeishutsuKenzeiNameNull Then
                            txtHeadZeiJimusho.Text = M_HtsYoteiDofukenRow.TeishutsuKenzeiName
                        End If
                    End If

                    '2019年度答申で追加 14.03
                    If TblHtsBasicInfo(0).IsZenkiShisanUnderNull = False Then
                        ' Zero is written as the text "0" and a nonzero value goes into Value.
                        ' This is the same display rule the existing comment describes for the
                        ' amounts further down.
                        If TblHtsBasicInfo(0).ZenkiShisanUnder = 0 Then
                            txtHeadShihonKingaku2.Text = "0"
                        Else
                            txtHeadShihonKingaku2.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo(0).ZenkiShisanUnder)
                        End If
                    Else
                        txtHeadShihonKingaku2.Value = Nothing
                    End If

                    ' ZenTsukisu is a month count shared by seven month fields on this page. "00"
                    ' shows as "0", and any other value goes through CDec, so "06" shows as "6"
                    ' and non-numeric text throws. Blank text or null empties the field.
                    If Not TblHtsYoteiDofukenData(i).IsZenTsukisuNull Then
                        ' Trim only decides whether the value counts as blank. The "00" test and
                        ' CDec below use the untrimmed text, so " 06 " still converts to 6.
                        If TblHtsYoteiDofukenData(i).ZenTsukisu.Trim <> "" Then
                            ' The match is exact, so "00" is caught here and "0" goes through
                            ' CDec. Both display as "0".
                            If TblHtsYoteiDofukenData(i).ZenTsukisu = "00" Then
                                txtZenJigyoZeiMonth.Text = "0"
                            Else
                                txtZenJigyoZeiMonth.Text = CDec(TblHtsYoteiDofukenData(i).ZenTsukisu).ToString
                            End If
                        Else
                            txtZenJigyoZeiMonth.Value = Nothing
                        End If
                    Else
                        ' Of the seven month fields, only this one is cleared with DBNull.Value
                        ' when ZenTsukisu is null. The other six set Value to Nothing.
                        txtZenJigyoZeiMonth.Value = DBNull.Value
                    End If


                    If Not TblHtsYoteiDofukenData(i).IsJigyoZeigakuNull Then
                        ' Amounts follow one pattern: null empties the field, zero is written as
                        ' the text "0" so it displays as zero, and any other value goes through
                        ' DecimalUtil.CutDecimal into Value.
                        If TblHtsYoteiDofukenData(i).JigyoZeigaku = 0 Then
                            txtKingaku17.Text = "0"
                        Else
                            txtKingaku17.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).JigyoZeigaku)
                        End If
                    Else
                        txtKingaku17.Value = Nothing
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsTominzeiZennenHojinwariNull Then
                        If TblHtsYoteiDofukenData(i).TominzeiZennenHojinwari = 0 Then
                            txtKingaku01.Text = "0"
                        Else
                            txtKingaku01.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).TominzeiZennenHojinwari)
                        End If
                    Else
                        txtKingaku01.Value = Nothing
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsShotokuWarigakuNull Then
                        If TblHtsYoteiDofukenData(i).ShotokuWarigaku = 0 Then
                            txtKingaku18.Text = "0"
                        Else
                            txtKingaku18.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShotokuWarigaku)
                        End If
                    Else
                        txtKingaku18.Value = Nothing
                    End If
                    ' The stored Kbn flag is copied into IsOverWrite, so switching prefectures
                    ' also switches whether the amount is marked as overwritten.
                    If TblHtsYoteiDofukenData(i).ShotokuWarigakuKbn = True Then
                        ' The flag is read without a null check. Row i must therefore carry a
                        ' value for ShotokuWarigakuKbn whenever its prefecture is selected.
                        txtKingaku18.IsOverWrite = True
                    Else
                        txtKingaku18.IsOverWrite = False
                    End If

                    ' This month field repeats the ZenTsukisu rule used for txtZenJigyoZeiMonth.
                    ' Changing how the month displays means changing all seven copies of the
                    ' block.
                    If Not TblHtsYoteiDofukenData(i).IsZenTsukisuNull Then
                        If TblHtsYoteiDofukenData(i).ZenTsukisu.Trim <> "" Then
                            If TblHtsYoteiDofukenData(i).ZenTsukisu = "00" Then
                                txtJigyoZeiShotokuMonth.Text = "0"
                            Else
                                txtJigyoZeiShotokuMonth.Text = CDec(TblHtsYoteiDofukenData(i).ZenTsukisu).ToString
                            End If
                        Else
                            txtJigyoZeiShotokuMonth.Value = Nothing
                        End If
                    Else
                        txtJigyoZeiShotokuMonth.Value = Nothing
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsZenTsukisuNull Then
                        If TblHtsYoteiDofukenData(i).ZenTsukisu.Trim <> "" Then
                            If TblHtsYoteiDofukenData(i).ZenTsukisu = "00" Then
                                txtJigyoZeiFukakachiMonth.Text = "0"
                            Else
                                txtJigyoZeiFukakachiMonth.Text = CDec(TblHtsYoteiDofukenData(i).ZenTsukisu).ToString
                            End If
                        Else
                            txtJigyoZeiFukakachiMonth.Value = Nothing
                        End If
                    Else
                        txtJigyoZeiFukakachiMonth.Value = Nothing
                    End If

                    ' The added-value amount is paired with FukakachiWarigakuKbn just below, in
                    ' the same way ShotokuWarigaku is paired with its Kbn above.
                    If Not TblHtsYoteiDofukenData(i).IsFukakachiWarigakuNull Then
                        If TblHtsYoteiDofukenData(i).FukakachiWarigaku = 0 Then
                            txtKingaku19.Text = "0"
                        Else
                            txtKingaku19.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).FukakachiWarigaku)
                        End If
                    Else
                        txtKingaku19.Value = Nothing
                    End If
                    If TblHtsYoteiDofukenData(i).FukakachiWarigakuKbn = True Then
                        txtKingaku19.IsOverWrite = True
                    Else
                        txtKingaku19.IsOverWrite = False
                    End If

                    ' The previous year's special local corporate tax amount uses the usual amount
                    ' rule. Its month count follows in the next block.
                    If Not TblHtsYoteiDofukenData(i).IsZenJigyonendoChihozeiTokubetsuNull Then
                        If TblHtsYoteiDofukenData(i).ZenJigyonendoChihozeiTokubetsu = 0 Then
                            txtChihoHouzinTokubetsuZeigaku.Text = "0"
                        Else
                            txtChihoHouzinTokubetsuZeigaku.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZenJigyonendoChihozeiTokubetsu)
                        End If
                    Else
                        txtChihoHouzinTokubetsuZeigaku.Value = Nothing
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsZenTsukisuNull Then
                        If TblHtsYoteiDofukenData(i).ZenTsukisu.Trim <> "" Then
                            If TblHtsYoteiDofukenData(i).ZenTsukisu = "00" Then
                                txtChihohouzinZenzigyouneTsuki.Text = "0"
                            Else
                                txtChihohouzinZenzigyouneTsuki.Text = CDec(TblHtsYoteiDofukenData(i).ZenTsukisu).ToString
                            End If
                        Else
                            txtChihohouzinZenzigyouneTsuki.Value = Nothing
                        End If
                    Else
                        txtChihohouzinZenzigyouneTsuki.Value = Nothing
                    End If

                    ' This amount and its IsOverWrite flag are set together, so a prefecture whose
                    ' Kbn is True shows the value as overwritten.
                    If Not TblHtsYoteiDofukenData(i).IsChihoHojinzeiTokubetsuzeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ChihoHojinzeiTokubetsuzeigaku = 0 Then
                            txtChihoHouzinTokubetsu.Text = "0"
                        Else
                            txtChihoHouzinTokubetsu.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ChihoHojinzeiTokubetsuzeigaku)
                        End If
                    Else
                        txtChihoHouzinTokubetsu.Value = Nothing
                    End If
                    If TblHtsYoteiDofukenData(i).ChihoHojinzeiTokubetsuzeigakuKbn = True Then
                        txtChihoHouzinTokubetsu.IsOverWrite = True
                    Else
                        txtChihoHouzinTokubetsu.IsOverWrite = False
                    End If

                    ' TominzeiYoteiShinkokuKbn is assigned straight to IsOverWrite with no
                    ' If/Else. A maintainer adding a Kbn may use either form.
                    If Not TblHtsYoteiDofukenData(i).IsTominzeiYoteiShinkokuNull Then
                        If TblHtsYoteiDofukenData(i).TominzeiYoteiShinkoku = 0 Then
                            txtKingaku02.Text = "0"
                        Else
                            txtKingaku02.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).TominzeiYoteiShinkoku)
                        End If
                    Else
                        txtKingaku02.Value = Nothing
                    End If
                    ' Assigning the flag directly has the same effect as the If/Else blocks used
                    ' for the other amounts.
                    txtKingaku02.IsOverWrite = TblHtsYoteiDofukenData(i).TominzeiYoteiShinkokuKbn


                    If Not TblHtsYoteiDofukenData(i).IsZenTsukisuNull Then
                        If TblHtsYoteiDofukenData(i).ZenTsukisu.Trim <> "" Then
                            If TblHtsYoteiDofukenData(i).ZenTsukisu = "00" Then
                                txtJigyoZeiShihonMonth.Text = "0"
                            Else
                                txtJigyoZeiShihonMonth.Text = CDec(TblHtsYoteiDofukenData(i).ZenTsukisu).ToString
                            End If
                        Else
                            txtJigyoZeiShihonMonth.Value = Nothing
                        End If
                    Else
                        txtJigyoZeiShihonMonth.Value = Nothing
                    End If

                    ' The capital-based amount has its own Kbn flag, handled like the income and
                    ' added-value amounts above.
                    If Not TblHtsYoteiDofukenData(i).IsShihonWarigakuNull Then
                        If TblHtsYoteiDofukenData(i).ShihonWarigaku = 0 Then
                            txtKingaku20.Text = "0"
                        Else
                            txtKingaku20.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShihonWarigaku)
                        End If
                    Else
                        txtKingaku20.Value = Nothing
                    End If
                    If TblHtsYoteiDofukenData(i).ShihonWarigakuKbn = True Then
                        txtKingaku20.IsOverWrite = True
                    Else
                        txtKingaku20.IsOverWrite = False
                    End If


                    ' txt02Bunbo takes the same ZenTsukisu month count as the month fields, so it
                    ' always matches them after a prefecture switch.
                    If Not TblHtsYoteiDofukenData(i).IsZenTsukisuNull Then
                        If TblHtsYoteiDofukenData(i).ZenTsukisu.Trim <> "" Then
                            If TblHtsYoteiDofukenData(i).ZenTsukisu = "00" Then
                                txt02Bunbo.Text = "0"
                            Else
                                txt02Bunbo.Text = CDec(TblHtsYoteiDofukenData(i).ZenTsukisu).ToString
                            End If
                        Else
                            txt02Bunbo.Value = Nothing
                        End If
                    Else
                        txt02Bunbo.Value = Nothing
                    End If


                    If Not TblHtsYoteiDofukenData(i).IsZenTsukisuNull Then
                        If TblHtsYoteiDofukenData(i).ZenTsukisu.Trim <> "" Then
                            If TblHtsYoteiDofukenData(i).ZenTsukisu = "00" Then
                                txtJigyoZeiShunyuMonth.Text = "0"
                            Else
                                txtJigyoZeiShunyuMonth.Text = CDec(TblHtsYoteiDofukenData(i).ZenTsukisu).ToString
                            End If
                        Else
                            txtJigyoZeiShunyuMonth.Value = Nothing
                        End If
                    Else
                        txtJigyoZeiShunyuMonth.Value = Nothing
                    End If

                    ' This revenue-based amount and its Kbn finish the set of four sub-amounts
                    ' (income, added value, capital, revenue) that carry an overwrite flag.
                    If Not TblHtsYoteiDofukenData(i).IsShunyuWarigakuNull Then
                        If TblHtsYoteiDofukenData(i).ShunyuWarigaku = 0 Then
                            txtKingaku21.Text = "0"
                        Else
                            txtKingaku21.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShunyuWarigaku)
                        End If
                    Else
                        txtKingaku21.Value = Nothing
                    End If
                    If TblHtsYoteiDofukenData(i).ShunyuWarigakuKbn = True Then
                        txtKingaku21.IsOverWrite = True
                    Else
                        txtKingaku21.IsOverWrite = False
                    End If


                    ' From here to txtKingaku07 are five amounts with no Kbn flag. Their
                    ' IsOverWrite state is not touched by this method.
                    If Not TblHtsYoteiDofukenData(i).IsTominzeiShuseiToukiHojinzeiNull Then
                        If TblHtsYoteiDofukenData(i).TominzeiShuseiToukiHojinzei = 0 Then
                            txtKingaku03.Text = "0"
                        Else
                            txtKingaku03.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).TominzeiShuseiToukiHojinzei)
                        End If
                    Else
                        txtKingaku03.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsYoteiShinkokuZeigakuNull Then
                        If TblHtsYoteiDofukenData(i).YoteiShinkokuZeigaku = 0 Then
                            txtKingaku22.Text = "0"
                        Else
                            txtKingaku22.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).YoteiShinkokuZeigaku)
                        End If
                    Else
                        txtKingaku22.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsShuseiJigyozeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ShuseiJigyozeigaku = 0 Then
                            txtKingaku23.Text = "0"
                        Else
                            txtKingaku23.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShuseiJigyozeigaku)
                        End If
                    Else
                        txtKingaku23.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsTominzeiNoufuHojinzeiNull Then
                        If TblHtsYoteiDofukenData(i).TominzeiNoufuHojinzei = 0 Then
                            txtKingaku04.Text = "0"
                        Else
                            txtKingaku04.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).TominzeiNoufuHojinzei)
                        End If
                    Else
                        txtKingaku04.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsNoufuJigyozeigakuNull Then
                        If TblHtsYoteiDofukenData(i).NoufuJigyozeigaku = 0 Then
                            txtKingaku24.Text = "0"
                        Else
                            txtKingaku24.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).NoufuJigyozeigaku)
                        End If
                    Else
                        txtKingaku24.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsTominzeiNoufuGakuNull Then
                        If TblHtsYoteiDofukenData(i).TominzeiNoufuGaku = 0 Then
                            txtKingaku07.Text = "0"
                        Else
                            txtKingaku07.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).TominzeiNoufuGaku)
                        End If
                    Else
                        txtKingaku07.Value = Nothing
                    End If
                    ' This month count comes from its own column, not ZenTsukisu, and is copied as
                    ' stored text without the "00" handling.
                    If Not TblHtsYoteiDofukenData(i).IsTominzeiKintowariTsukisuNull Then
                        txtTsukiSu.Text = TblHtsYoteiDofukenData(i).TominzeiKintowariTsukisu
                    Else
                        txtTsukiSu.Value = Nothing
                    End If
                    ' Previous-year totals, taxable bases, rates and tax amounts follow. Each is
                    ' read from row i with the null/zero rule, except for the rates.
                    If Not TblHtsYoteiDofukenData(i).IsZennenShotokuTotalNull Then
                        If TblHtsYoteiDofukenData(i).ZennenShotokuTotal = 0 Then
                            txtKazeiGaku25.Text = "0"
                        Else
                            txtKazeiGaku25.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenShotokuTotal)
                        End If
                    Else
                        txtKazeiGaku25.Value = Nothing
                    End If

                    '20151006 追加
                    If Not TblHtsYoteiDofukenData(i).IsShotokuKingakuKazeiNull Then
                        If TblHtsYoteiDofukenData(i).ShotokuKingakuKazei = 0 Then
                            txtShotokuKingakuKazeihyoujun.Text = "0"
                        Else
                            txtShotokuKingakuKazeihyoujun.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShotokuKingakuKazei)
                        End If
                    Else
                        txtShotokuKingakuKazeihyoujun.Value = Nothing
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsShotokuKingakuZeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ShotokuKingakuZeigaku = 0 Then
                            txtShotokuKingakuZeigaku.Text = "0"
                        Else
                            txtShotokuKingakuZeigaku.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShotokuKingakuZeigaku)
                        End If
                    Else
                        txtShotokuKingakuZeigaku.Value = Nothing
                    End If

                    '20151006 追加
                    If Not TblHtsYoteiDofukenData(i).IsTominzeiKintowariCalcNull Then
                        If TblHtsYoteiDofukenData(i).TominzeiKintowariCalc = 0 Then
                            txtKintoMotoKingaku.Text = "0"
                        Else
                            txtKintoMotoKingaku.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).TominzeiKintowariCalc)

                        End If
                    Else
                        txtKintoMotoKingaku.Value = Nothing
                    End If
                    txtKintoMotoKingaku.IsOverWrite = TblHtsYoteiDofukenData(i).TominzeiKintowariCalcKbn

                    ' The per-capita amount itself has no Kbn. Only its calculation base above has
                    ' one.
                    If Not TblHtsYoteiDofukenData(i).IsTominzeiKintowariKingakuNull Then
                        If TblHtsYoteiDofukenData(i).TominzeiKintowariKingaku = 0 Then
                            txtKingaku06.Text = "0"
                        Else
                            txtKingaku06.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).TominzeiKintowariKingaku)
                        End If
                    Else
                        txtKingaku06.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiHojinzeiKobetuKakkoNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiHojinzeiKobetuKakko = 0 Then
                            txtKingaku08a.Text = "0"
                        Else
                            txtKingaku08a.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiHojinzeiKobetuKakko)
                        End If
                    Else
                        txtKingaku08a.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiHojinzeiKobetuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiHojinzeiKobetu = 0 Then
                            txtKingaku08b.Text = "0"
                        Else
                            txtKingaku08b.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiHojinzeiKobetu)
                        End If
                    Else
                        txtKingaku08b.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenFukakachiwariTotalNull Then
                        If TblHtsYoteiDofukenData(i).ZennenFukakachiwariTotal = 0 Then
                            txtKazeiGaku31.Text = "0"
                        Else
                            txtKazeiGaku31.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenFukakachiwariTotal)
                        End If
                    Else
                        txtKazeiGaku31.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenFukakachiwariKazeiNull Then
                        If TblHtsYoteiDofukenData(i).ZennenFukakachiwariKazei = 0 Then
                            txtKazeiGaku32.Text = "0"
                        Else
                            txtKazeiGaku32.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenFukakachiwariKazei)
                        End If
                    Else
                        txtKazeiGaku32.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenFukakachiwariZeiritsuNull Then
                        ' Rates are assigned as stored, without the zero-to-text handling used for
                        ' amounts, so a zero rate goes in as a numeric Value.
                        txtZeiRitsu32.Value = TblHtsYoteiDofukenData(i).ZennenFukakachiwariZeiritsu
                    Else
                        txtZeiRitsu32.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenFukakachiwariZeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenFukakachiwariZeigaku = 0 Then
                            txtKingaku32.Text = "0"
                        Else
                            txtKingaku32.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenFukakachiwariZeigaku)
                        End If
                    Else
                        txtKingaku32.Value = Nothing
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiHojinzeiWarigakuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiHojinzeiWarigaku = 0 Then
                            txtKingaku09.Text = "0"
                        Else
                            txtKingaku09.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiHojinzeiWarigaku)
                        End If
                    Else
                        txtKingaku09.Value = Nothing
                    End If
                    ' N-prefixed properties go through HtsCommon.SetNValue rather than the
                    ' null/zero If/Else pattern, so that helper decides how null and zero appear
                    ' in these fields.
                    HtsCommon.SetNValue(txtZennenMeisaiTodofukenKifuKojoGaku, TblHtsYoteiDofukenData(i).NZennenMeisaiTodofukenKifuKojoGaku)
                    If Not TblHtsYoteiDofukenData(i).IsZennenShihonwariTotalNull Then
                        If TblHtsYoteiDofukenData(i).ZennenShihonwariTotal = 0 Then
                            txtKazeiGaku33.Text = "0"
                        Else
                            txtKazeiGaku33.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenShihonwariTotal)
                        End If
                    Else
                        txtKazeiGaku33.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiForeignShotokuKojoGakuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiForeignShotokuKojoGaku = 0 Then
                            txtZennenMeisaiForeignShotokuKojoGaku.Text = "0"
                        Else
                            txtZennenMeisaiForeignShotokuKojoGaku.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiForeignShotokuKojoGaku)
                        End If
                    Else
                        txtZennenMeisaiForeignShotokuKojoGaku.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiGaikokuHojinKojoNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiGaikokuHojinKojo = 0 Then
                            txtKingaku10.Text = "0"
                        Else
                            txtKingaku10.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiGaikokuHojinKojo)
                        End If
                    Else
                        txtKingaku10.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenShihonwariKazeiNull Then
                        If TblHtsYoteiDofukenData(i).ZennenShihonwariKazei = 0 Then
                            txtKazeiGaku34.Text = "0"
                        Else
                            txtKazeiGaku34.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenShihonwariKazei)
                        End If
                    Else
                        txtKazeiGaku34.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenShihonwariZeiritsuNull Then
                        ' Like txtZeiRitsu32, this rate is assigned directly, so a zero rate is
                        ' not turned into the text "0".
                        txtZeiRitsu34.Value = TblHtsYoteiDofukenData(i).ZennenShihonwariZeiritsu
                    Else
                        txtZeiRitsu34.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenShihonwariZeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenShihonwariZeigaku = 0 Then
                            txtKingaku34.Text = "0"
                        Else
                            txtKingaku34.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenShihonwariZeigaku)
                        End If
                    Else
                        txtKingaku34.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiKasouKeiriNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiKasouKeiri = 0 Then
                            txtKingaku11.Text = "0"
                        Else
                            txtKingaku11.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiKasouKeiri)
                        End If
                    Else
                        txtKingaku11.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenShunyuwariTotalNull Then
                        If TblHtsYoteiDofukenData(i).ZennenShunyuwariTotal = 0 Then
                            txtKazeiGaku35.Text = "0"
                        Else
                            txtKazeiGaku35.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenShunyuwariTotal)
                        End If
                    Else
                        txtKazeiGaku35.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenShunyuwariKazeiNull Then
                        If TblHtsYoteiDofukenData(i).ZennenShunyuwariKazei = 0 Then
                            txtKazeiGaku36.Text = "0"
                        Else
                            txtKazeiGaku36.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenShunyuwariKazei)
                        End If
                    Else
                        txtKazeiGaku36.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenShunyuwariZeiritsuNull Then
                        ' This is the third rate field. All three rates share the
                        ' direct-assignment rule.
                        txtZeiRitsu36.Value = TblHtsYoteiDofukenData(i).ZennenShunyuwariZeiritsu
                    Else
                        txtZeiRitsu36.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenShunyuwariZeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenShunyuwariZeigaku = 0 Then
                            txtKingaku36.Text = "0"
                        Else
                            txtKingaku36.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenShunyuwariZeigaku)
                        End If
                    Else
                        txtKingaku36.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiSozeiJoyakuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiSozeiJoyaku = 0 Then
                            txtKingaku13.Text = "0"
                        Else
                            txtKingaku13.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiSozeiJoyaku)
                        End If
                    Else
                        txtKingaku13.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenTotalJigyozeiNull Then
                        If TblHtsYoteiDofukenData(i).ZennenTotalJigyozei = 0 Then
                            txtKingaku37.Text = "0"
                        Else
                            txtKingaku37.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenTotalJigyozei)
                        End If
                    Else
                        txtKingaku37.Value = Nothing
                    End If
                    ' The deduction amount is set through SetNValue and has no Kbn flag.
                    HtsCommon.SetNValue(txtZennenJigyoTokuteiKifuKojoGaku, TblHtsYoteiDofukenData(i).NZennenJigyoTokuteiKifuKojoGaku)

                    ' Despite the Kbn in its name, this control receives the amount
                    ' NZennenMeisaiNoufuHojinzei. The separate ZennenMeisaiNoufuHojinzeiKbn flag
                    ' drives its IsOverWrite on the next line.
                    HtsCommon.SetNValue(txtZennenMeisaiNoufuHojinzeiKbn, TblHtsYoteiDofukenData(i).NZennenMeisaiNoufuHojinzei)
                    txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite = TblHtsYoteiDofukenData(i).ZennenMeisaiNoufuHojinzeiKbn

                    If Not TblHtsYoteiDofukenData(i).IsZennenKasouKeiriNull Then
                        If TblHtsYoteiDofukenData(i).ZennenKasouKeiri = 0 Then
                            txtKingaku38.Text = "0"
                        Else
                            txtKingaku38.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenKasouKeiri)
                        End If
                    Else
                        txtKingaku38.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenSozeiJoyakuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenSozeiJoyaku = 0 Then
                            txtKingaku39.Text = "0"
                        Else
                            txtKingaku39.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenSozeiJoyaku)
                        End If
                    Else
                        txtKingaku39.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiLeaseHojinzeiNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiLeaseHojinzei = 0 Then
                            txtKingaku15.Text = "0"
                        Else
                            txtKingaku15.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiLeaseHojinzei)
                        End If
                    Else
                        txtKingaku15.Value = Nothing
                    End If
                    ' The total previous-year enterprise tax paid is followed by its breakdown by
                    ' income, added value, capital and revenue. Each part uses the same amount
                    ' rule.
                    If Not TblHtsYoteiDofukenData(i).IsZennenNofuJigyozeiNull Then
                        If TblHtsYoteiDofukenData(i).ZennenNofuJigyozei = 0 Then
                            txtKingaku40.Text = "0"
                        Else
                            txtKingaku40.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenNofuJigyozei)
                        End If
                    Else
                        txtKingaku40.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenNofuJigyozeiShotokuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenNofuJigyozeiShotoku = 0 Then
                            txtKingaku41.Text = "0"
                        Else
                            txtKingaku41.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenNofuJigyozeiShotoku)
                        End If
                    Else
                        txtKingaku41.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenNofuJigyozeiFukakachiNull Then
                        If TblHtsYoteiDofukenData(i).ZennenNofuJigyozeiFukakachi = 0 Then
                            txtKingaku42.Text = "0"
                        Else
                            txtKingaku42.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenNofuJigyozeiFukakachi)
                        End If
                    Else
                        txtKingaku42.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenMeisaiSashihikiHojinzeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenMeisaiSashihikiHojinzeigaku = 0 Then
                            txtKingaku16.Text = "0"
                        Else
                            txtKingaku16.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenMeisaiSashihikiHojinzeigaku)
                        End If
                    Else
                        txtKingaku16.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenNofuJigyozeiShihonNull Then
                        If TblHtsYoteiDofukenData(i).ZennenNofuJigyozeiShihon = 0 Then
                            txtKingaku43.Text = "0"
                        Else
                            txtKingaku43.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenNofuJigyozeiShihon)
                        End If
                    Else
                        txtKingaku43.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsZennenNofuJigyozeiShunyuNull Then
                        If TblHtsYoteiDofukenData(i).ZennenNofuJigyozeiShunyu = 0 Then
                            txtKingaku44.Text = "0"
                        Else
                            txtKingaku44.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ZennenNofuJigyozeiShunyu)
                        End If
                    Else
                        txtKingaku44.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsShotokuwariKazeiNull Then
                        If TblHtsYoteiDofukenData(i).ShotokuwariKazei = 0 Then
                            txtShotokuwariKazei.Text = "0"
                        Else
                            txtShotokuwariKazei.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShotokuwariKazei)
                        End If
                    Else
                        txtShotokuwariKazei.Value = Nothing
                    End If
                    ' The income-portion rate goes through SetNValue. The previous-year rates
                    ' above are assigned to Value directly.
                    HtsCommon.SetNValue(txtShotokuwariZeiritsu, TblHtsYoteiDofukenData(i).NShotokuwariZeiritsu)
                    If Not TblHtsYoteiDofukenData(i).IsShotokuwariZeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ShotokuwariZeigaku = 0 Then
                            txtShotokuwariZeigaku.Text = "0"
                        Else
                            txtShotokuwariZeigaku.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShotokuwariZeigaku)
                        End If
                    Else
                        txtShotokuwariZeigaku.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsShunyuwariKazeiNull Then
                        If TblHtsYoteiDofukenData(i).ShunyuwariKazei = 0 Then
                            txtShunyuwariKazei.Text = "0"
                        Else
                            txtShunyuwariKazei.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShunyuwariKazei)
                        End If
                    Else
                        txtShunyuwariKazei.Value = Nothing
                    End If
                    HtsCommon.SetNValue(txtShunyuwariZeiritsu, TblHtsYoteiDofukenData(i).NShunyuwariZeiritsu)
                    If Not TblHtsYoteiDofukenData(i).IsShunyuwariZeigakuNull Then
                        If TblHtsYoteiDofukenData(i).ShunyuwariZeigaku = 0 Then
                            txtShunyuwariZeigaku.Text = "0"
                        Else
                            txtShunyuwariZeigaku.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).ShunyuwariZeigaku)
                        End If
                    Else
                        txtShunyuwariZeigaku.Value = Nothing
                    End If
                    ' The total local corporate tax is shown as stored. This method does not
                    ' recompute it from the amounts above.
                    If Not TblHtsYoteiDofukenData(i).IsTotalChihoHojinNull Then
                        If TblHtsYoteiDofukenData(i).TotalChihoHojin = 0 Then
                            txtTotalChihoHojin.Text = "0"
                        Else
                            txtTotalChihoHojin.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).TotalChihoHojin)
                        End If
                    Else
                        txtTotalChihoHojin.Value = Nothing
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsKasokeiriKojogakuNull Then
                        '項目NO.61～71の箇所から、項目NO.61の所へ移動
                        If TblHtsYoteiDofukenData(i).KasokeiriKojogaku = 0 Then
                            txtKasokeiriKojogaku.Text = "0"
                        Else
                            txtKasokeiriKojogaku.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).KasokeiriKojogaku)
                        End If
                    Else
                        txtKasokeiriKojogaku.Value = Nothing
                    End If
                    If Not TblHtsYoteiDofukenData(i).IsSozeiKojogakuNull Then
                        '項目NO.61～71の箇所から、項目NO.61の所へ移動
                        If TblHtsYoteiDofukenData(i).SozeiKojogaku = 0 Then
                            txtSozeiKojogaku.Text = "0"
                        Else
                            txtSozeiKojogaku.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).SozeiKojogaku)
                        End If
                    Else
                        txtSozeiKojogaku.Value = Nothing

                    End If
                    If Not TblHtsYoteiDofukenData(i).IsNofuChihoHojinNull Then
                        '項目NO.61～71の箇所から、項目NO.61の所へ移動
                        If TblHtsYoteiDofukenData(i).NofuChihoHojin = 0 Then
                            txtNofuChihoHojin.Text = "0"
                        Else
                            txtNofuChihoHojin.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).NofuChihoHojin)
                        End If
                    Else
                        txtNofuChihoHojin.Value = Nothing
                    End If

                    ' Dates are set through DBValue from the N-prefixed property, and a null
                    ' empties the field through Value instead.
                    If Not TblHtsYoteiDofukenData(i).IsZennendoFromNull Then
                        ' DBValue receives the N-prefixed property even though the null check uses
                        ' IsZennendoFromNull. The property is only read once that check has
                        ' passed.
                        txtJigyoDateFr.DBValue = TblHtsYoteiDofukenData(i).NZennendoFrom
                    Else
                        txtJigyoDateFr.Value = Nothing
                    End If

                    If Not TblHtsYoteiDofukenData(i).IsHo15no4ZeigakuNull Then
                        '項目NO.61～71の箇所から、項目NO.61の所へ移動
                        If TblHtsYoteiDofukenData(i).Ho15no4Zeigaku = 0 Then
                            txtKingaku45.Text = "0"
                        Else
                            txtKingaku45.Value = DecimalUtil.CutDecimal(TblHtsYoteiDofukenData(i).Ho15no4Zeigaku)
                        End If
                    Else
                        txtKingaku45.Value = Nothing
                    End If

                    ' The period end uses the same DBValue rule as the start, so each of the two
                    ' dates can be empty on its own.
                    If Not TblHtsYoteiDofukenData(i).IsZennendoToNull Then
                        txtJigyoDateTo.DBValue = TblHtsYoteiDofukenData(i).NZennendoTo
                    Else
                        txtJigyoDateTo.Value = Nothing
                    End If

                    '2019年度答申で追加 14.03
                    If Not TblHtsYoteiDofukenData(i).IsBikouNull Then
                        ' The remarks field is plain text, and a null clears it so the previous
                        ' prefecture's note does not stay on screen.
                        txtBiko.Text = TblHtsYoteiDofukenData(i).Bikou
                    Else
                        txtBiko.Text = ""
                    End If


                    ' This step normalizes row i. The Else branch below reads and seeds the row at
                    ' the combo position, so both must be the same row for the flag and the value
                    ' to agree.
                    If IsDBNull(TblHtsYoteiDofukenData(i).JigyoShumokuKbn) Then
                        TblHtsYoteiDofukenData(i).JigyoShumokuKbn = False
                    End If

                    ' When JigyoShumokuKbn is False, the client master's value is shown read-only.
                    ' When True, the per-prefecture value is shown and editable, so each
                    ' prefecture can differ from the master.
                    If TblHtsYoteiDofukenData(i).JigyoShumokuKbn = False Then
                        ' The client master is always read from its first row. TblCmmKomonsakiInfo
                        ' must therefore hold a row whenever a prefecture matches, or this
                        ' indexing fails.
                        txtHeadShumoku.Text = TblCmmKomonsakiInfo(0).JigyoShumoku
                        txtHeadShumoku.IsOverWrite = False
                        txtHeadShumoku.ReadOnly = True
                    Else
                        ' From here on the row is read by the combo position rather than by i, so
                        ' these blocks rely on the table rows being in the same order as the combo
                        ' entries and arrListCode.
                        If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).JigyoShumoku) Then
                            ' Seeding the empty per-prefecture value from the client master writes
                            ' into the dataset row, so just selecting a prefecture can change
                            ' stored data. The same applies wherever a null Kbn is set to False
                            ' below.
                            TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).JigyoShumoku = TblCmmKomonsakiInfo(0).JigyoShumoku
                        End If

                        ' After seeding, the field shows the stored value, so the first selection
                        ' of an empty prefecture displays the master value and keeps it in the
                        ' row.
                        txtHeadShumoku.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).JigyoShumoku
                        txtHeadShumoku.IsOverWrite = True
                        txtHeadShumoku.ReadOnly = False
                    End If

                    ' A null flag is turned into False before the test, which also writes False
                    ' into the basic-info row.
                    If IsDBNull(TblHtsBasicInfo(0).ZenkiShisanOverKbn) Then
                        ' The flag lives on the basic-info row, so this normalization is shared by
                        ' all prefectures, not just the selected one.
                        TblHtsBasicInfo(0).ZenkiShisanOverKbn = False
                    End If


                    '2019年度答申で追加 14.03

                    If TblHtsBasicInfo(0).ZenkiShisanOverKbn = False Then
                        ' Without the override flag, capital comes from the client master and is
                        ' read-only. Here a zero capital empties the field, unlike the amounts
                        ' above, where zero shows as "0".
                        If Not TblCmmKomonsakiInfo(0).IsShihonkinNull Then
                            If TblCmmKomonsakiInfo(0).Shihonkin = 0 Then
                                txtHeadShihonKingaku1.Value = Nothing
                            Else
                                txtHeadShihonKingaku1.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo(0).Shihonkin)
                            End If
                        Else
                            txtHeadShihonKingaku1.Value = Nothing
                        End If
                        ' IsOverWrite and ReadOnly are both set on each path, so switching the
                        ' flag always leaves the field in a consistent state.
                        txtHeadShihonKingaku1.IsOverWrite = False
                        txtHeadShihonKingaku1.ReadOnly = True
                    Else
                        ' With the override flag, capital comes from the basic-info row and stays
                        ' editable. A null or zero value again empties the field.
                        If TblHtsBasicInfo(0).IsZenkiShisanOverNull Then
                            txtHeadShihonKingaku1.Value = Nothing
                        Else
                            If TblHtsBasicInfo(0).ZenkiShisanOver = 0 Then
                                txtHeadShihonKingaku1.Value = Nothing
                            Else
                                txtHeadShihonKingaku1.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo(0).ZenkiShisanOver)
                            End If
                        End If

                        txtHeadShihonKingaku1.IsOverWrite = True
                        txtHeadShihonKingaku1.ReadOnly = False
                    End If

                    ' This repeats the earlier txtHeadShihonKingaku2 assignment with the same
                    ' source and rule. Either copy alone would give the same display.
                    If TblHtsBasicInfo(0).IsZenkiShisanUnderNull = False Then
                        If TblHtsBasicInfo(0).ZenkiShisanUnder = 0 Then
                            txtHeadShihonKingaku2.Text = "0"
                        Else
                            txtHeadShihonKingaku2.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo(0).ZenkiShisanUnder)
                        End If
                    Else
                        txtHeadShihonKingaku2.Value = Nothing
                    End If
                    ' The reserve amount and the capital total come from the basic-info row and
                    ' use the zero-as-"0" rule, unlike txtHeadShihonKingaku1.
                    If TblHtsBasicInfo(0).IsZenkiShisanTsumitateNull = False Then
                        If TblHtsBasicInfo(0).ZenkiShisanTsumitate = 0 Then
                            txtHeadTsumitateKingaku.Text = "0"
                        Else
                            txtHeadTsumitateKingaku.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo(0).ZenkiShisanTsumitate)
                        End If
                    Else
                        txtHeadTsumitateKingaku.Value = Nothing
                    End If
                    If TblHtsBasicInfo(0).IsZenkiShisanTotalNull = False Then
                        If TblHtsBasicInfo(0).ZenkiShisanTotal = 0 Then
                            txtHeadShihonTotal.Text = "0"
                        Else
                            txtHeadShihonTotal.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo(0).ZenkiShisanTotal)
                        End If
                    Else
                        txtHeadShihonTotal.Value = Nothing
                    End If
                    ' In this field a zero capital shows as "0", unlike txtHeadShihonKingaku1
                    ' above, where zero empties the field.
                    If TblCmmKomonsakiInfo(0).IsShihonkinNull() Then
                        txtHeadZenKimatsuShihonKingaku1.Value = Nothing
                    Else
                        If TblCmmKomonsakiInfo(0).Shihonkin = 0 Then
                            txtHeadZenKimatsuShihonKingaku1.Text = "0"
                        Else
                            txtHeadZenKimatsuShihonKingaku1.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo(0).Shihonkin)
                        End If
                    End If

                    ' The prior-term-end field shows the same ZenkiShisanUnder value as
                    ' txtHeadShihonKingaku2, with the same null and zero handling.
                    If TblHtsBasicInfo(0).IsZenkiShisanUnderNull() Then
                        txtHeadZenKimatsuShihonKingaku2.Value = Nothing
                    Else
                        If TblHtsBasicInfo(0).ZenkiShisanUnder = 0 Then
                            txtHeadZenKimatsuShihonKingaku2.Text = "0"
                        Else
                            txtHeadZenKimatsuShihonKingaku2.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo(0).ZenkiShisanUnder)
                        End If
                    End If

                    ' The combined prior-term-end capital goes through SetNValue, so this method
                    ' does not add up the two parts above.
                    HtsCommon.SetNValue(txtHeadZenKimatsuShihonGassan, TblHtsBasicInfo(0).NZenKimatsuShihonGassan)

                    '並進状況
                    HtsCommon.SetNValue(txtHeadZenkiShisanTotal, TblHtsBasicInfo(0).NZenkiShisanTotal)



                    ' The name and reading fields below follow the JigyoShumoku pattern. A null
                    ' Kbn becomes False, False shows the master value read-only, and True shows
                    ' the row's own value, editable and seeded from the master when empty.
                    If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinFuriganaKbn) Then
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinFuriganaKbn = False
                    End If
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinFuriganaKbn = False Then
                        txtHeadHojinFuri.Text = TblCmmKomonsakiInfo(0).KomonsakiNameFurigana
                        txtHeadHojinFuri.IsOverWrite = False
                        txtHeadHojinFuri.ReadOnly = True
                    Else
                        ' Seeding happens only on the True path. A False flag never copies the
                        ' master reading into the prefecture row.
                        If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinFurigana) Then
                            TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinFurigana = TblCmmKomonsakiInfo(0).KomonsakiNameFurigana
                        End If
                        txtHeadHojinFuri.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinFurigana
                        txtHeadHojinFuri.IsOverWrite = True
                        txtHeadHojinFuri.ReadOnly = False
                    End If

                    ' The corporate name follows the reading: a null flag is stored as False
                    ' first, then the flag picks between master and row.
                    If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinNameKbn) Then
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinNameKbn = False
                    End If
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinNameKbn = False Then
                        txtHeadHojin.Text = TblCmmKomonsakiInfo(0).KomonsakiName
                        txtHeadHojin.IsOverWrite = False
                        txtHeadHojin.ReadOnly = True
                    Else
                        If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinName) Then
                            TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinName = TblCmmKomonsakiInfo(0).KomonsakiName
                        End If
                        txtHeadHojin.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HojinName
                        txtHeadHojin.IsOverWrite = True
                        txtHeadHojin.ReadOnly = False
                    End If

                    ' The representative's reading and name repeat the same four-step rule. Each
                    ' has its own Kbn, so the two can differ for one prefecture.
                    If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaFuriganaKbn) Then
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaFuriganaKbn = False
                    End If
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaFuriganaKbn = False Then
                        txtHeadDaiFuri.Text = TblCmmKomonsakiInfo(0).DaihyoshaNameFurigana
                        txtHeadDaiFuri.IsOverWrite = False
                        txtHeadDaiFuri.ReadOnly = True
                    Else
                        If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaFurigana) Then
                            TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaFurigana = TblCmmKomonsakiInfo(0).DaihyoshaNameFurigana
                        End If
                        txtHeadDaiFuri.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaFurigana
                        txtHeadDaiFuri.IsOverWrite = True
                        txtHeadDaiFuri.ReadOnly = False
                    End If

                    If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaNameKbn) Then
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaNameKbn = False
                    End If
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaNameKbn = False Then
                        txtHeadDaiName.Text = TblCmmKomonsakiInfo(0).DaihyoshaName
                        txtHeadDaiName.IsOverWrite = False
                        txtHeadDaiName.ReadOnly = True
                    Else
                        If IsDBNull(TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaName) Then
                            TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaName = TblCmmKomonsakiInfo(0).DaihyoshaName
                        End If
                        txtHeadDaiName.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).DaihyoshaName
                        txtHeadDaiName.IsOverWrite = True
                        txtHeadDaiName.ReadOnly = False
                    End If

                    '税理士情報変更対応
                    txtJimushoName.IsOverWrite = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HtsJimushoNameKbn
                    ' IsOverWrite is set from HtsJimushoNameKbn first and then picks the source.
                    ' False takes the office name from FwkKomonsakiUtil for the current
                    ' UserContext, and True takes the name stored for this prefecture.
                    If txtJimushoName.IsOverWrite = False Then
                        ' The linked office name is fetched from FwkKomonsakiUtil each time a
                        ' prefecture is selected. It is not cached on the row.
                        HtsCommon.SetNValue(txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext))
                    Else
                        HtsCommon.SetNValue(txtJimushoName, TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HtsJimushoName)
                    End If

                    ' Same rule as the office name: KanyoZeirishiNameKbn decides between the name
                    ' from FwkKomonsakiUtil and the one stored for this prefecture.
                    txtZeirishiName.IsOverWrite = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KanyoZeirishiNameKbn
                    If txtZeirishiName.IsOverWrite = False Then
                        HtsCommon.SetNValue(txtZeirishiName, FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext))
                    Else
                        HtsCommon.SetNValue(txtZeirishiName, TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KanyoZeirishiName)
                    End If

                    '2015/05/29 追加
                    If TblCmmKomonsakiInfo(0).IsFromJigyoNendoNull = False Then
                        ' The null test looks at the client master row, but the value shown comes
                        ' from UserContext.Komonsaki. Both must describe the same client.
                        txtFromDate.Value = UserContext.Komonsaki.FromJigyoNendo
                    Else
                        txtFromDate.Value = Nothing
                    End If

                    '2015/05/29 追加
                    If TblCmmKomonsakiInfo(0).IsToJigyoNendoNull = False Then
                        txtToDate.Value = UserContext.Komonsaki.ToJigyoNendo
                    Else
                        txtToDate.Value = Nothing
                    End If

                    '2016/04/05 追加
                    If TblHtsBasicInfo(0).IsChukanCalcDateFromNull = False Then
                        ' The stored date is wrapped in a DateTimeEx before it is assigned, since
                        ' that is the type Value receives here.
                        txtShinkokuFromDate.Value = New DateTimeEx(TblHtsBasicInfo(0).ChukanCalcDateFrom)
                    Else
                        txtShinkokuFromDate.Value = Nothing
                    End If

                    '2016/04/05 追加
                    If TblHtsBasicInfo(0).IsChukanCalcDateToNull = False Then
                        ' The end date is wrapped the same way, and each date can be empty on its
                        ' own.
                        txtShinkokuToDate.Value = New DateTimeEx(TblHtsBasicInfo(0).ChukanCalcDateTo)
                    Else
                        txtShinkokuToDate.Value = Nothing
                    End If

                    ' A null phone flag is stored as False, so the linked number is the default.
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsKanyoZeirishiTelKbnNull Then
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KanyoZeirishiTelKbn = False
                    End If
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KanyoZeirishiTelKbn = False Then
                        ' The linked number comes from the client master, while the overwritten
                        ' one comes from this prefecture's row. IsOverWrite records which source
                        ' is shown.
                        HtsCommon.SetNValue(txtKanyoZeirishiTel, TblCmmKomonsakiInfo(0).NKanyoZeirishiTel)
                        txtKanyoZeirishiTel.IsOverWrite = False
                    Else
                        HtsCommon.SetNValue(txtKanyoZeirishiTel, TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NKanyoZeirishiTel)
                        txtKanyoZeirishiTel.IsOverWrite = True
                    End If

                    Dim j As Integer = 0

                    Dim row2 As Integer

                    ' These are detached rows used only as buffers. Values are copied in through
                    ' ItemArray, and this method never adds them to TblHtsJigyoshoInfo.
                    Dim JigyoshoInfoTodofukenRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = TblHtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
                    Dim JigyoshoInfoShuruiRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = TblHtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow

                    For j = 0 To TblHtsJigyoshoInfo.Count - 1
                        If Not TblHtsJigyoshoInfo(j).IsTodoufukenNull Then
                            If TblHtsJigyoshoInfo(j).Todoufuken.Equals(CStr(cboToDoFuKen.SelectedItem.Content).Trim) Then
                                ' The buffer is still empty on the first match, so that row is
                                ' copied. The comparison below then sees equal numbers and leaves
                                ' it as is.
                                If JigyoshoInfoTodofukenRow.IsTodoufukenNull Then
                                    '現在の行と選択された道府県名と同じものが事業所情報に存在しない場合
                                    JigyoshoInfoTodofukenRow.ItemArray = TblHtsJigyoshoInfo(j).ItemArray()
                                End If
                                ' A later match with a smaller JigyoshoNumber replaces the buffer.
                                ' For offices numbered 5, 2 and 7, the buffer holds 5, then 2, and
                                ' keeps 2.
                                If TblHtsJigyoshoInfo(j).JigyoshoNumber < JigyoshoInfoTodofukenRow.JigyoshoNumber Then
                                    '事業所番号が、行が保持している番号より小さい物
                                    JigyoshoInfoTodofukenRow.ItemArray = TblHtsJigyoshoInfo(j).ItemArray()
                                End If
                            End If
                        End If
                    Next

                    ' Takes the first office whose trimmed Shurui is "0" and stops there. Without
                    ' such an office the buffer stays empty.
                    For row2 = 0 To TblHtsJigyoshoInfo.Count - 1
                        ' A null Shurui is skipped rather than compared, so only rows with a value
                        ' can be chosen.
                        If Not TblHtsJigyoshoInfo(row2).IsShuruiNull Then
                            If TblHtsJigyoshoInfo(row2).Shurui.Trim.Equals("0") Then
                                JigyoshoInfoShuruiRow.ItemArray = TblHtsJigyoshoInfo(row2).ItemArray()
                                Exit For

                            End If
                        End If
                    Next

                    '納税地等電話番号：2011/09/27暫定対応
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelKbnNull Then
                        ' Storing False here makes the linked phone parts the default for a
                        ' prefecture that never had the flag set.
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelKbn = False
                    End If

                    ' Business years starting on or after the cutoff date use the newer phone and
                    ' address rules. Earlier years fall to the older branch, which has no
                    ' AddressOutputKbn switch.
                    If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then    '2023年度答申 修正項目4
                        ' With AddressOutputKbn "0", the per-prefecture phone is ignored. The
                        ' number comes from TEL1 in the client master, or from TEL2 in the chiho
                        ' basic info when HojinNozeichiTel2Kbn is set.
                        If TblHtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                            ' HojinNozeichiTel2Kbn chooses between the two sources. Under this
                            ' branch IsOverWrite for txtHeadTel is not changed.
                            If TblHtsChihoBasicInfo(0).HojinNozeichiTel2Kbn = False Then
                                'デフォルト値は「提出先情報 TEL1 」 
                                HtsCommon.SetNValue(txtHeadTel, TblCmmKomonsakiInfo(0).NTel1)
                            Else
                                ' TEL2 is passed to SetNValue directly, while TEL1 above uses the
                                ' N-prefixed property.
                                HtsCommon.SetNValue(txtHeadTel, TblHtsChihoBasicInfo(0).HojinNozeichiTel2)
                            End If
                        Else
                            ' With NozeichiTelKbn False, the linked Rendo parts are used and the
                            ' field is marked not overwritten. With True, the prefecture's own
                            ' parts are used and it is marked overwritten.
                            If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelKbn = False Then
                                ' The jumps reduce to one rule: the field is blanked only when all
                                ' three parts are null. If any part is present, control reaches A1
                                ' and the parts are joined with hyphens. For example, parts 011,
                                ' 22 and 3333 become "011-22-3333" before FormatTel.
                                If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShigaiRendoNull() = True Then
                                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShinaiRendoNull() = False Then
                                        GoTo A1
                                    Else
                                        ' Reaching this test means the first two parts are null. A
                                        ' null third part jumps to A2 and blanks the field, and a
                                        ' present third part falls through to A1.
                                        If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelBangoRendoNull() = True Then
                                            GoTo A2

                                        End If
                                    End If

                                End If

' A1 is also reached by falling through whenever the first part is present, whatever the other two
' parts hold.
A1:
                                Dim TelValue As String = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShigaiRendo & "-" & TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShinaiRendo & "-" & TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelBangoRendo
                                HtsCommon.SetNValue(txtHeadTel, FormatTel(TelValue))
                                ' Jumping to A3 skips the blanking at A2, so a built number is
                                ' never overwritten with empty text.
                                GoTo A3
' A2 is reached only by the jump above, when all three linked parts are null.
A2:
                                txtHeadTel.DBValue = ""

' Both paths end here, so the field is marked not overwritten whether or not a number was shown.
A3:
                                txtHeadTel.IsOverWrite = False
                            Else
                                ' Same all-null rule as A1 and A2, applied to the prefecture's own
                                ' phone parts instead of the linked ones.
                                If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShigaiNull() = True Then
                                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShinaiNull() = False Then
                                        GoTo B1
                                    Else
                                        ' As with the linked parts, only when all three own parts
                                        ' are null does control jump to B2.
                                        If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelBangoNull() = True Then
                                            GoTo B2

                                        End If
                                    End If

                                End If

B1:
                                Dim TelValue As String = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShigai & "-" & TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShinai & "-" & TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelBango
                                ' Unlike A1, the formatted number is assigned to DBValue directly
                                ' rather than through HtsCommon.SetNValue.
                                txtHeadTel.DBValue = FormatTel(TelValue)
                                GoTo B3


' B2 is reached only by its jump, and it blanks the number before B3 marks it overwritten.
B2:
                                txtHeadTel.DBValue = ""
B3:
                                ' Both B paths mark the field overwritten, even when the number
                                ' was blanked.
                                txtHeadTel.IsOverWrite = True

                            End If
                        End If

                    Else
                        ' Older-rule branch: the same linked-or-own choice and all-null rule as
                        ' above, reached whatever AddressOutputKbn holds.
                        If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelKbn = False Then
                            ' C1 to C3 mirror A1 to A3 for the linked parts, with the same
                            ' fall-through into C1 when the first part is present.
                            If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShigaiRendoNull() = True Then
                                If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShinaiRendoNull() = False Then
                                    GoTo C1
                                Else
                                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelBangoRendoNull() = True Then
                                        GoTo C2

                                    End If
                                End If

                            End If

C1:
                            Dim TelValue As String = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShigaiRendo & "-" & TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShinaiRendo & "-" & TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelBangoRendo
                            HtsCommon.SetNValue(txtHeadTel, FormatTel(TelValue))
                            GoTo C3
C2:
                            txtHeadTel.DBValue = ""

C3:
                            ' Whichever C path ran, the linked number is marked not overwritten.
                            txtHeadTel.IsOverWrite = False
                        Else
                            ' D1 to D3 mirror B1 to B3 for the prefecture's own parts, including
                            ' the direct DBValue assignment.
                            If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShigaiNull() = True Then
                                If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShinaiNull() = False Then
                                    GoTo D1
                                Else
                                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelBangoNull() = True Then
                                        GoTo D2

                                    End If
                                End If

                            End If

D1:
                            Dim TelValue As String = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShigai & "-" & TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShinai & "-" & TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelBango
                            txtHeadTel.DBValue = FormatTel(TelValue)
                            GoTo D3


D2:
                            txtHeadTel.DBValue = ""

D3:
                            ' Both D paths mark the field overwritten.
                            txtHeadTel.IsOverWrite = True

                        End If
                    End If
                    ' A null flag becomes False, so the branch-office address follows the linked
                    ' office value by default.
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsShitenAddressKbnNull Then
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).ShitenAddressKbn = False
                    End If
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).ShitenAddressKbn = False Then
                        ' Under the linked flag, a null linked address gives an empty field. The
                        ' row's own SheitenAddress is neither read nor written.
                        If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsSheitenAddressJigyosyoRendoNull() Then

                            txtHeadAddress1.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).SheitenAddressJigyosyoRendo
                        Else
                            txtHeadAddress1.Text = ""
                        End If
                        txtHeadAddress1.IsOverWrite = False

                    Else

                        ' When overriding with no stored address, the linked value is shown and
                        ' also written into SheitenAddress, so the row keeps the seeded text. With
                        ' neither value the field is empty and the row stays null.
                        If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsSheitenAddressNull Then
                            If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsSheitenAddressJigyosyoRendoNull Then
                                txtHeadAddress1.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).SheitenAddressJigyosyoRendo
                                TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).SheitenAddress = txtHeadAddress1.Text

                            Else
                                txtHeadAddress1.Text = ""
                            End If

                        Else
                            ' A stored own address is shown as is, even if the linked value has
                            ' changed since.
                            txtHeadAddress1.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).SheitenAddress
                        End If
                        txtHeadAddress1.IsOverWrite = True
                    End If

                    ' The fallback joins Address1 and Address2 with no separator, so parts "A" and
                    ' "B" give "AB".
                    If TblHtsChihoBasicInfo(0).HojinNozeichiAddress2Kbn Then
                        ' The Kbn flag on the chiho basic-info row chooses between its own second
                        ' address and the client master address.
                        HtsCommon.SetNValue(txtHojinNozeichiAddress2, TblHtsChihoBasicInfo(0).NHojinNozeichiAddress2)
                    Else
                        HtsCommon.SetNValue(txtHojinNozeichiAddress2, TblCmmKomonsakiInfo(0).Address1 & TblCmmKomonsakiInfo(0).Address2)
                    End If


                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressKbnNull Then
                        ' The head-office flag gets the same null-to-False step as the
                        ' branch-office flag, and it happens before the cutoff-date test, so both
                        ' branches see a non-null flag.
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressKbn = False
                    End If

                    If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then    '2023年度答申 修正項目4
                        ' Under the newer rules, the first combo entry takes no head-office
                        ' address. The field is enabled and then disabled with TextState.All, and
                        ' its value is set to DBNull.
                        If cboToDoFuKen.SelectedIndex = 0 Then
                            UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.All)
                            UIUtil.SetEnable(txtHeadAddress2, False, UIUtil.TextState.All)
                            ' DBValue is set to DBNull rather than an empty string, so the first
                            ' entry's head-office address is stored as null.
                            txtHeadAddress2.DBValue = DBNull.Value

                        Else
                            ' Other entries enable the field with TextState.Keep and follow the
                            ' same linked-or-own pattern as the branch-office address.
                            ' HontenAddress is seeded from the linked value when it is empty.
                            UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.Keep)
                            If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressKbn = False Then
                                If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressJigyosyoRendoNull() Then
                                    txtHeadAddress2.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressJigyosyoRendo
                                Else
                                    txtHeadAddress2.Text = ""

                                End If
                                txtHeadAddress2.IsOverWrite = False

                            Else
                                If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressNull Then
                                    If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressJigyosyoRendoNull Then
                                        txtHeadAddress2.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressJigyosyoRendo
                                        ' As with SheitenAddress, the shown linked text is written
                                        ' back into HontenAddress, so a later save keeps it.
                                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddress = txtHeadAddress2.Text
                                    Else
                                        txtHeadAddress2.Text = ""

                                    End If

                                Else
                                    txtHeadAddress2.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddress
                                End If
                                txtHeadAddress2.IsOverWrite = True
                            End If
                        End If
                    Else
                        ' The older rules have no first-entry exception, so every prefecture gets
                        ' a head-office address.
                        UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.Keep)
                        If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressKbn = False Then
                            If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressJigyosyoRendoNull() Then
                                txtHeadAddress2.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressJigyosyoRendo
                            Else
                                txtHeadAddress2.Text = ""

                            End If
                            txtHeadAddress2.IsOverWrite = False

                        Else
                            If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressNull Then
                                If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressJigyosyoRendoNull Then
                                    txtHeadAddress2.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressJigyosyoRendo
                                    ' Under the older rules the same seeding into HontenAddress
                                    ' applies, including for the first combo entry.
                                    TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddress = txtHeadAddress2.Text
                                Else
                                    txtHeadAddress2.Text = ""

                                End If

                            Else
                                txtHeadAddress2.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddress
                            End If
                            txtHeadAddress2.IsOverWrite = True
                        End If
                    End If



                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsKeiriSekininshaNameKbnNull Then
                        TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KeiriSekininshaNameKbn = False
                    End If

                    ' Without the override flag, the name comes from the first accounting-officer
                    ' row. An empty officer table gives an empty field.
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KeiriSekininshaNameKbn = False Then
                        ' Only the first accounting-officer row is used, whatever the number of
                        ' rows in TblCmmKomonsakiKeiriTantosha.
                        If TblCmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                            HtsCommon.SetNValue(txtHeadKeiriName, TblCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                        Else
                            txtHeadKeiriName.Text = String.Empty
                        End If
                        txtHeadKeiriName.IsOverWrite = False

                    Else
                        ' A null stored name is seeded from the first officer row and written back
                        ' into the prefecture row. With no officer row the field is empty and the
                        ' row stays null.
                        If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsKeiriSekininshaNameNull Then
                            If TblCmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                                HtsCommon.SetNValue(txtHeadKeiriName, TblCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                                ' The text is read back from the control after SetNValue, so the
                                ' row stores what the field shows.
                                TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KeiriSekininshaName = txtHeadKeiriName.Text
                            Else
                                txtHeadKeiriName.Text = String.Empty
                            End If

                        Else
                            txtHeadKeiriName.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KeiriSekininshaName
                        End If
                        txtHeadKeiriName.IsOverWrite = True
                        txtHeadKeiriName.ReadOnly = False
                    End If

                    ' Unlike the name above, this flag has no null-to-False step and no seeding.
                    ' The True path shows the row's own value through SetNValue.
                    If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).KeiriSekininshaFuriganaKbn = False Then
                        If TblCmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                            HtsCommon.SetNValue(txtKeiriSekininshaFurigana, TblCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
                        Else
                            txtKeiriSekininshaFurigana.Text = String.Empty
                        End If
                        ' Only the True path sets ReadOnly, so the False path leaves ReadOnly as
                        ' it was.
                        txtKeiriSekininshaFurigana.IsOverWrite = False
                    Else

                        HtsCommon.SetNValue(txtKeiriSekininshaFurigana, TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NKeiriSekininshaFurigana)
                        txtKeiriSekininshaFurigana.IsOverWrite = True
                        txtKeiriSekininshaFurigana.ReadOnly = False
                    End If

                    '提出先関連　2022.05.20
                    selectedTodoufukenCode = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).TodofukenCode
                    Dim guideData = New GuideResultData()

                    ' The guide data is built from the eLTAX taxpayer and tax-office datasets for
                    ' the current ZeimokuKbn and the selected prefecture code.
                    guideData.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo, HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, ZeimokuKbn, selectedTodoufukenCode)
                    ' drPrefectural holds the same row as
                    ' TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex). It is used only to read
                    ' the two eLTAX codes.
                    Dim drPrefectural As Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex)

                    ' When the client has a non-blank RiyoshaID and the guide for this prefecture
                    ' yields exactly one row, both recipient codes are cleared. Otherwise the
                    ' codes stored on the prefecture row are read through NStr. The guide must
                    ' return at least one table for this test.
                    If Trim(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" AndAlso guideData.GuideView.Tables(0).Rows.Count = 1 Then
                        selectedTeishutsusaki.chihoKokyoCode = String.Empty
                        selectedTeishutsusaki.zeimuJimushoCode = String.Empty

                    Else
                        ' NStr is applied to both stored codes, and the results are kept in
                        ' selectedTeishutsusaki for the name lookup below.
                        selectedTeishutsusaki.chihoKokyoCode = Jalnorex.Pap05.Framework.Library.NullReplace.NStr(drPrefectural.NEltaxChihoKokyoCode)
                        selectedTeishutsusaki.zeimuJimushoCode = Jalnorex.Pap05.Framework.Library.NullReplace.NStr(drPrefectural.NEltaxZeimuJimushoCode)
                    End If

                    ' The displayed recipient name always comes from the two codes chosen above,
                    ' including when they were cleared.
                    Dim teishutsusakiText = HtsGuideObserver.GetEltaxTeishutsusakiName(HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, ZeimokuKbn, selectedTeishutsusaki.chihoKokyoCode, selectedTeishutsusaki.zeimuJimushoCode)
                    ' The name replaces any earlier text in full, so an empty lookup result also
                    ' clears the previous prefecture's recipient.
                    txtEltaxTeishutsusaki.Text = teishutsusakiText
                    ' Clearing the local reference does not change the row, and the row stays in
                    ' the table.
                    drPrefectural = Nothing
                End If
            Next
        End If

    End Sub

#End Region

End Class
