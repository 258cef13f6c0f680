' Computes, for each row of M_HtsYoteiDofukenSono2, a chain of prior-year tax amounts and the
' scheduled amounts derived from them, and writes every result back into the same DataSet.
' CalcControl and CalcBeppyo run the same five steps in the same order:
' HtsOtherCalcLogic.TyukanShihonkinCalc, then the two HtsZeiritsuInyo rate-input calls on either
' side of HtsY06x04x03CalcLogic.Calc, and Calc last. Calc pairs each main row with the row at the
' same index in M_HtsYoteiDofukenSono2Jiyo. It fills intermediate columns in that Jiyo row first,
' then copies and scales them into the main row. Most computed columns have a matching ...Kbn
' flag; when that flag is true, the stored value is kept and still feeds the later totals.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Validation
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common.Data
Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' Declares no fields, so every call works only on the DataSet it is given and nothing carries
    ''' over between calls.
    ''' </summary>
    Public Class HtsYoteiDofukenSono2CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' ŽŸ”NìÆŒvŽZˆ—(“s“¹•{Œ§ŒÅ—L‘¼2ˆÈŠO”N“x“¯—l)
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '“r’†”N“x•Ê’†ŠÔ‘qŸ‹àŒvŽZˆ—ŒÄo‚µ
            Dim LogicCmn As New HtsOtherCalcLogic
            Dim outKbn As Decimal
            outKbn = LogicCmn.TyukanShihonkinCalc(UserContext, ds)

            '“Ç“Á•ÊŽZÅ—¦“ü—Í
            Dim zeiritsuInyo As New HtsZeiritsuInyo
            ' Both rate-input calls pass True. The special-ward rates are loaded before
            ' HtsY06x04x03CalcLogic.Calc and the prefecture rates after it, and Calc runs last so
            ' it sees ds as all earlier steps hand it back.
            ds = zeiritsuInyo.TokubetsukuZeiritsuInyo(UserContext, ds, True)

            '”»’è‚ɕϊ·
            Dim calcLogic As New HtsY06x04x03CalcLogic
            ' Each step returns a DataSet that replaces ds, so the next step works on whatever
            ' instance the previous one returned.
            ds = calcLogic.Calc(UserContext, ds)

            '“s“¹•{ŒÂ•Ê•ÊŽZÅ—¦“ü—Í
            ds = zeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, True)

            '“s“¹•{Œ§ŒÅŒvŽZ
            ds = Calc(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' ŽŸ”NìÆŒvŽZˆ—(•\2`“s“¹•{Œ§ŒÅ—L‘¼2ˆÈŠO)
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '“r’†”N“x•Ê’†ŠÔ‘qŸ‹àŒvŽZˆ—ŒÄo‚µ
            Dim LogicCmn As New HtsOtherCalcLogic
            Dim outKbn As Decimal
            ' Runs the same sequence as CalcControl, step for step, so both entry points yield the
            ' same columns for the same input.
            outKbn = LogicCmn.TyukanShihonkinCalc(UserContext, ds)

            '“Ç“Á•ÊŽZÅ—¦“ü—Í
            Dim zeiritsuInyo As New HtsZeiritsuInyo
            ds = zeiritsuInyo.TokubetsukuZeiritsuInyo(UserContext, ds, True)

            '”»’è‚ɕϊ·
            Dim calcLogic As New HtsY06x04x03CalcLogic
            ds = calcLogic.Calc(UserContext, ds)

            '“Ç“Á•ÊŽZÅ—¦“ü—Í
            ds = zeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, True)

            '“s“¹•{Œ§ŒÅŒvŽZ
            ds = Calc(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' Loops once per row of M_HtsYoteiDofukenSono2 and updates that row and its Jiyo partner
        ''' in place. Within one pass, order matters: Jiyo columns are filled first because the
        ''' main-row steps read them, and each total is built only after its parts.
        ''' </summary>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '“s“¹•{Œ§”­ƒf[ƒ^”ԍ†‚ŒJ‚è•Ô‚µ
            Dim i As Integer
            ' With zero rows the loop body never runs and ds comes back untouched.
            For i = 0 To ds.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1

                '“Ç“Á•ÊŽZˆ—
                '‘OŒvŽZŠúÔ¼Šz”½10
                'ŒvŽZ’n‚ÌwY11A1A2A2‚xƒ^ƒuype1d@–{“X‚ÌŒvŽZŠúÔÅŒvŽZÏ‚Ý‚Ì{“X‚É‚Ì‚ݏàŽ®ŽÀs
                Dim dr3 As DataRow = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)
                ' Rows are matched by position only. M_HtsYoteiDofukenSono2Jiyo must hold at least
                ' as many rows as the main table, in the same order, or Rows(i) throws
                ' IndexOutOfRangeException.
                Dim drTokubetsu As DataRow = ds.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(i)
                '“Ç“Á•ÊŽZˆ—

                If NullReplace.NBool(drTokubetsu.Item("ZennenMeisaiNoufuHojinzeiKbn")) = False Then
                    '‘OŒv‚Ì–ž’S/–{“X‚É‹·‚éoÅ–@lŽÀŒb•ñŒÅŠz
                    drTokubetsu.Item("ZennenMeisaiNoufuHojinzei") = _
                        NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiHojinzeiWarigaku")) _
                        - NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiTodofukenKifuKojoGaku")) _
                        - NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiForeignShotokuKojoGaku")) _
                        - NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiGaikokuHojinKojo")) _
                        - NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiKasouKeiri")) _
                        - NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiSozeiJoyaku"))

                End If
                '‘OŒvo“ú–@lŽÀŒb•ñ
                drTokubetsu.Item("ZennenMeisaiSashihikiHojinzeigaku") = _
                NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiNoufuHojinzei")) - NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiTokubetsuTorimodoshiKojoGaku"))

                ' ZennenMeisaiSashihikiHojinzeigaku above is recomputed even when its flag kept
                ' ZennenMeisaiNoufuHojinzei, so it always follows that column's current value.
                ' Each prior-year block follows one pattern: when the flag is false, Kazei times
                ' Zeiritsu divided by 100, then RoundDown at -2. For example, Kazei 2,345,678 with
                ' Zeiritsu 1.2 gives 28,148.136 before rounding.
                If NullReplace.NBool(drTokubetsu.Item("D1ZennenFukakachiwariZeigakuKbn")) = False Then
                    '‘OŒvoŽç“¾Šz–ˆ‚ÉŠ„‚èU‚蓖ŽÐ‚ÌŒvŽZŠúŠÔÌÅ•s“®Ys“®˜aZÅŠz(Š„’mÁ‹Ž‘Y45‚|3XZƒfZL[Ω‰¿”­”Ì”Ì”‚É‚æ‚éŠ„’m‘kŠƒ2€)
                    drTokubetsu.Item("D1ZennenFukakachiwariZeigaku") = _
                    Math.RoundDown(Math.Divide(NullReplace.NDec(drTokubetsu.Item("D1ZennenFukakachiwariKazei")) _
                    * NullReplace.NDec(drTokubetsu.Item("D1ZennenFukakachiwariZeiritsu")), 100, 10), -2)
                End If

                If NullReplace.NBool(drTokubetsu.Item("D1ZennenShihonwariZeigakuKbn")) = False Then

                    '‘OŒvoŽ‘–{Šz‚ÉŠ„‚èU‚蓖ŽÐ‚ÌŒvŽZŠúŠÔÌŽ‘–{˜aZÅŠz
                    drTokubetsu.Item("D1ZennenShihonwariZeigaku") = _
                    Math.RoundDown(Math.Divide(NullReplace.NDec(drTokubetsu.Item("D1ZennenShihonwariKazei")) _
                    * NullReplace.NDec(drTokubetsu.Item("D1ZennenShihonwariZeiritsu")), 100, 10), -2)
                End If

                ' The D3 group adds a Shunyuwari amount that the D1 group lacks; all its blocks
                ' use the same flag, multiply, divide-by-100 and RoundDown pattern.
                If NullReplace.NBool(drTokubetsu.Item("D3ZennenShotokuwariShotokuZeigakuKbn")) = False Then
                    'śޜvŽZŠúÔÌŽãÆˆõŽÀÛÌÊßÜ˜aÛŠz

                    drTokubetsu.Item("D3ZennenShotokuwariShotokuZeigaku") = _
                        Math.RoundDown(Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3ZennenShotokuwariShotokuGaku")) _
                            * NullReplace.NDec(drTokubetsu.Item("D3ZennenShotokuwariZeiritsu")), 100, 10), -2)

                End If

                If NullReplace.NBool(drTokubetsu.Item("D3ZennenFukakachiwariZeigakuKbn")) = False Then
                    'śŠ„kŠŠ„’mÁ‹Ž‘Y45‚|2XZH‚Ì2ƒfƒiƒtLŸ‹àÏŒÀì‚éON‚őÅŕŻX‚ÉON‚ฉÌOڽ‚ݕد°ÕýÝ—Œå‘ޝÀ—·U‰YY}}lT[ AO45BX+2^#̣O†p9‚ń’€Q01)
                    drTokubetsu.Item("D3ZennenFukakachiwariZeigaku") = _
                        Math.RoundDown(Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3ZennenFukakachiwariKazei")) _
                            * NullReplace.NDec(drTokubetsu.Item("D3ZennenFukakachiwariZeiritsu")), 100, 10), -2)
                End If

                If NullReplace.NBool(drTokubetsu.Item("D3ZennenShihonwariZeigakuKbn")) = False Then
                    '‘OŒvoŽ‘–{Šz‚ÉŠ„‚èU‚蓖ŽÐ‚ÌŒvŽZŠúŠÔÌŽ‘–{˜aZÅŠz
                    drTokubetsu.Item("D3ZennenShihonwariZeigaku") = _
                        Math.RoundDown(Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3ZennenShihonwariKazei")) _
                            * NullReplace.NDec(drTokubetsu.Item("D3ZennenShihonwariZeiritsu")), 100, 10), -2)
                End If

                ' D1ZennenShotokuwariShotokuZeigaku has no block of its own here, so the total
                ' below takes it as the row already holds it. The other six terms come from the
                ' blocks above, computed or kept by their flags.
                If NullReplace.NBool(drTokubetsu.Item("D3ZennenShunyuwariZeigakuKbn")) = False Then
                    '‘OŒvoŽæ“üŠ„‚èoÅ–@lŽÀŒb‚É‹·‚éoÅŠz

                    drTokubetsu.Item("D3ZennenShunyuwariZeigaku") = _
                        Math.RoundDown(Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3ZennenShunyuwariKazei")) _
                            * NullReplace.NDec(drTokubetsu.Item("D3ZennenShunyuwariZeiritsu")), 100, 10), -2)

                End If
                'ŒvŽZŒ‹‰Ê‚ð”½‰f
                drTokubetsu.Item("ZennenTotalJigyozei") = _
                    NullReplace.NDec(drTokubetsu.Item("D1ZennenShotokuwariShotokuZeigaku")) _
                    + NullReplace.NDec(drTokubetsu.Item("D1ZennenFukakachiwariZeigaku")) _
                    + NullReplace.NDec(drTokubetsu.Item("D1ZennenShihonwariZeigaku")) _
                    + NullReplace.NDec(drTokubetsu.Item("D3ZennenShotokuwariShotokuZeigaku")) _
                    + NullReplace.NDec(drTokubetsu.Item("D3ZennenFukakachiwariZeigaku")) _
                    + NullReplace.NDec(drTokubetsu.Item("D3ZennenShihonwariZeigaku")) _
                    + NullReplace.NDec(drTokubetsu.Item("D3ZennenShunyuwariZeigaku"))

                '‘OŒv·“Á•ÊŽZÅ“Ì‚Ì’à˜aZŠz
                drTokubetsu.Item("ZennenNofuJigyozei") = NullReplace.NDec(drTokubetsu.Item("ZennenTotalJigyozei")) _
                - NullReplace.NDec(drTokubetsu.Item("ZennenJigyoTokuteiKifuKojoGaku")) _
                - NullReplace.NDec(drTokubetsu.Item("ZennenKasouKeiri")) _
                - NullReplace.NDec(drTokubetsu.Item("ZennenSozeiJoyaku"))

                '13C14C15Hƒ@0x03FA ©º były (ä¸è¦ã¨ãªã£ãŸãŸã‚) ¡4¢130¡ ¡«·ä¸è¦ã¨ãªã£ãŸãŸã‚ºÄÇ½Å½Ç¦¸Ä²1415'05/07ˆÈŠO
                '•½¬16”N“x•ÏX(_™)FH24”N“x”}A”}A˜A‚P

                '05/07•À‚Ń€Û€ÍÄÇ½Å½Ç¦¸Ä²14C15‚𤂵ČéêÉ
                drTokubetsu.Item("D1ShotokuwariZeigaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(drTokubetsu.Item("D1ShotokuwariKazei")) _
                    * NullReplace.NDec(drTokubetsu.Item("D1ShotokuwariZeiritsu")), 100, 10), -2)
                ' The D1 and D3 ShotokuwariZeigaku columns have no Kbn flag, so they are
                ' overwritten on every run with the same Kazei times Zeiritsu over 100 rule.
                drTokubetsu.Item("D3ShotokuwariZeigaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3ShotokuwariKazei")) _
                    * NullReplace.NDec(drTokubetsu.Item("D3ShotokuwariZeiritsu")), 100, 10), -2)

                '“–Šú•ª‚Ì–{“X
                drTokubetsu.Item("TotalChihoHojin") = NullReplace.NDec(drTokubetsu.Item("D1ShotokuwariZeigaku")) _
                + NullReplace.NDec(drTokubetsu.Item("D3ShotokuwariZeigaku"))

                ' No lower bound is applied. If the two deductions exceed TotalChihoHojin, the
                ' result is negative and is later copied unchanged into
                ' ZenJigyonendoChihozeiTokubetsu.
                drTokubetsu.Item("NofuChihoHojin") = NullReplace.NDec(drTokubetsu.Item("TotalChihoHojin")) _
                - NullReplace.NDec(drTokubetsu.Item("KasokeiriKojogaku")) _
                - NullReplace.NDec(drTokubetsu.Item("SozeiKojogaku"))

                '“Á•ÊŒvŽZ‚ɕϊ·
                dr3.Item("TominzeiZennenHojinwari") = Math.RoundDown(NullReplace.NDec(drTokubetsu.Item("ZennenMeisaiSashihikiHojinzeigaku")), -2) 'Hƒ@0x07–JÄ ’ǉàį×°Òİ½ÊކÏ¼ÞÑ·¨İÊߊĹª²Êމp9"1C1C1C17A


                '‘OŒ‚©‚ç‚̌o‰ßŒŽ”
                Dim ZenTsukisu As Integer = NullReplace.NInt(dr3.Item("ZenTsukisu"))

                ' A ZenTsukisu of 0 yields zero rather than a division. Otherwise the amount is
                ' scaled to six months: TominzeiZennenHojinwari 1,200,000 with ZenTsukisu 12 gives
                ' 1,200,000 × 6 / 12 = 600,000. This line multiplies by 6 before Math.Divide,
                ' whereas the later Warigaku blocks divide first and then multiply.
                If NullReplace.NBool(dr3.Item("TominzeiYoteiShinkokuKbn")) = False Then
                    '‘OŒŒo‰ßŒŽ”0‚̏ꍇ
                    If ZenTsukisu = 0 Then
                        dr3.Item("TominzeiYoteiShinkoku") = 0D
                    Else

                        '(“Á•ÊŒvŽZíŽ­) ”O‰ÁŽZ—] ‘OŒŒo‰ßŒŽ” /  ‘OŒŒŠŽZ”
                        dr3.Item("TominzeiYoteiShinkoku") = Math.RoundDown(Math.Divide( _
                            NullReplace.NDec(dr3.Item("TominzeiZennenHojinwari")) * 6, _
                            ZenTsukisu, 10), -2)

                    End If
                End If

                '‘×Ù·ÀŸ‰ž(Ù°¶ÂÞ)
                dr3.Item("TominzeiShuseiToukiHojinzei") = Math.RoundDown(NullReplace.NDec(dr3.Item("TominzeiShuseiToukiHojinzei")), -2)

                '“–Šú•ª‚Ì“X•\‚«ŠÖŒW(‹})
                dr3.Item("TominzeiNoufuHojinzei") = Math.RoundDown( _
                NullReplace.NDec(dr3.Item("TominzeiYoteiShinkoku")) - NullReplace.NDec(dr3.Item("TominzeiShuseiToukiHojinzei")), -2)

                If NullReplace.NStr(dr3.Item("TodofukenCode")) = "13" AndAlso NullReplace.NDec(ds.Tables("M_HtsY06x04x03").Rows(0).Item("KintowariGaku")) > 0 Then
                    '13C4C9C9ITodofukenZeiritsuInyoLogic"‚ŃĂڰÄŽæ“¾‚µ‚Ä‚¢‚½—ª‹Ç—‘֓X—p‚ÌϊÛ00C00–b

                    '‹³Ž¿—pHٶެޕ½¬1705‚¢‚½—ª‹Ç—‘֓Xę̧ݏŠZ“X—pƒ^@0x01e›š½@S‹³Ž¿—pHٶެޕ½¬1705‚¢‚½—ª‹Ç—‘֓Xę̧ݏŠZ
                    dr3.Item("TominzeiKintowariKingaku") = Math.RoundDown(NullReplace.NDec(ds.Tables("M_HtsY06x04x03").Rows(0).Item("KintowariGaku")), -2)

                ElseIf NullReplace.NStr(dr3.Item("TodofukenCode")) = "13" AndAlso NullReplace.NDec(ds.Tables("M_HtsY06x04x03").Rows(0).Item("KintowariGaku")) <= 0 Then
                    '“It‚݂ÆƔñ“Iȍ~‚ÍšvŽZŒ‹‰ÊƓ¯—l

                    dr3.Item("TominzeiKintowariKingaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(dr3.Item("TominzeiKintowariCalc")) * _
                    NullReplace.NDec(dr3.Item("TominzeiKintowariTsukisu")), 12, 10), -2)

                Else
                    '•ÐÙÌß¶®Ý‚𗠗p‚µ‚½‰Ò•Ó“X–ڕon}v/–u/úŠÔ‰Á“Á
                    dr3.Item("TominzeiKintowariKingaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(dr3.Item("TominzeiKintowariCalc")) * _
                     NullReplace.NDec(dr3.Item("TominzeiKintowariTsukisu")), 12, 10), -2)

                End If

                'šº‚ÆŸ“R
                dr3.Item("TominzeiNoufuGaku") = Math.RoundDown( _
                NullReplace.NDec(dr3.Item("TominzeiNoufuHojinzei")) + NullReplace.NDec(dr3.Item("TominzeiKintowariKingaku")), -2)

                ' Copied as is, with no RoundDown, unlike the neighbouring amounts.
                dr3.Item("JigyoZeigaku") = NullReplace.NDec(drTokubetsu.Item("ZennenNofuJigyozei"))

                ' The seven Warigaku blocks share one rule: skip when the flag is true, zero when
                ' ZenTsukisu is 0, otherwise the Jiyo amount divided by ZenTsukisu and then
                ' multiplied by 6. For example, D1NofuJigyoZeiShotokuwariGaku 900,000 with
                ' ZenTsukisu 12 gives 75,000 × 6 = 450,000.
                If NullReplace.NBool(dr3.Item("D1ShotokuWarigakuKbn")) = False Then
                    If ZenTsukisu = 0 Then
                        dr3.Item("D1ShotokuWarigaku") = 0D
                    Else
                        dr3.Item("D1ShotokuWarigaku") = Math.RoundDown( _
                        Math.Divide(NullReplace.NDec(drTokubetsu.Item("D1NofuJigyoZeiShotokuwariGaku")), ZenTsukisu, 10) * 6, -2)
                    End If

                End If

                If NullReplace.NBool(dr3.Item("D1FukakachiWarigakuKbn")) = False Then
                    If ZenTsukisu = 0 Then
                        dr3.Item("D1FukakachiWarigaku") = 0D
                    Else
                        dr3.Item("D1FukakachiWarigaku") = Math.RoundDown( _
                        Math.Divide(NullReplace.NDec(drTokubetsu.Item("D1NofuJigyoZeiFukakachiGaku")), ZenTsukisu, 10) * 6, -2)
                    End If
                End If

                If NullReplace.NBool(dr3.Item("D1ShihonWarigakuKbn")) = False Then
                    If ZenTsukisu = 0 Then
                        dr3.Item("D1ShihonWarigaku") = 0D
                    Else
                        dr3.Item("D1ShihonWarigaku") = Math.RoundDown( _
                        Math.Divide(NullReplace.NDec(drTokubetsu.Item("D1NofuJigyoZeiShihonGaku")), ZenTsukisu, 10) * 6, -2)
                    End If
                End If

                If NullReplace.NBool(dr3.Item("D3ShotokuWarigakuKbn")) = False Then
                    If ZenTsukisu = 0 Then
                        dr3.Item("D3ShotokuWarigaku") = 0D
                    Else
                        dr3.Item("D3ShotokuWarigaku") = Math.RoundDown( _
                        Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3NofuJigyoZeiShotokuwariGaku")), ZenTsukisu, 10) * 6, -2)
                    End If
                End If

                If NullReplace.NBool(dr3.Item("D3FukakachiWarigakuKbn")) = False Then
                    If ZenTsukisu = 0 Then
                        dr3.Item("D3FukakachiWarigaku") = 0D
                    Else
                        dr3.Item("D3FukakachiWarigaku") = Math.RoundDown( _
                        Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3NofuJigyoZeiFukakachiGaku")), ZenTsukisu, 10) * 6, -2)
                    End If
                End If

                If NullReplace.NBool(dr3.Item("D3ShihonWarigakuKbn")) = False Then
                    If ZenTsukisu = 0 Then
                        dr3.Item("D3ShihonWarigaku") = 0D
                    Else
                        dr3.Item("D3ShihonWarigaku") = Math.RoundDown( _
                        Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3NofuJigyoZeiShihonGaku")), ZenTsukisu, 10) * 6, -2)
                    End If
                End If

                If NullReplace.NBool(dr3.Item("D3ShunyuWarigakuKbn")) = False Then
                    If ZenTsukisu = 0 Then
                        dr3.Item("D3ShunyuWarigaku") = 0D
                    Else
                        dr3.Item("D3ShunyuWarigaku") = Math.RoundDown( _
                        Math.Divide(NullReplace.NDec(drTokubetsu.Item("D3NofuJigyoZeiShunyuGaku")), ZenTsukisu, 10) * 6, -2)
                    End If
                End If

                '‘OŒv”T‹Æ”N“x’nðŽÀ•ŠÒ“Á•ÊŽZÅ—
                dr3.Item("ZenJigyonendoChihozeiTokubetsu") = NullReplace.NDec(drTokubetsu.Item("NofuChihoHojin"))

                '“Á•ÊŽZÅŠz
                If NullReplace.NBool(dr3.Item("TokubetsuzeigakuKbn")) = False Then
                    If ZenTsukisu = 0 Then
                        dr3.Item("Tokubetsuzeigaku") = 0D
                    Else
                        ' Reads ZenJigyonendoChihozeiTokubetsu from dr3, which was just set from
                        ' NofuChihoHojin, and scales it the same way as the Warigaku blocks.
                        dr3.Item("Tokubetsuzeigaku") = Math.RoundDown( _
                        Math.Divide(NullReplace.NDec(dr3.Item("ZenJigyonendoChihozeiTokubetsu")), ZenTsukisu, 10) * 6, -2)
                    End If
                End If


                '“ú“y™Šz(‹})
                dr3.Item("YoteiShinkokuZeigaku") = Math.RoundDown( _
                NullReplace.NDec(dr3.Item("D1ShotokuWarigaku")) _
                + NullReplace.NDec(dr3.Item("D1FukakachiWarigaku")) _
                + NullReplace.NDec(dr3.Item("D1ShihonWarigaku")) _
                + NullReplace.NDec(dr3.Item("D3ShotokuWarigaku")) _
                + NullReplace.NDec(dr3.Item("D3FukakachiWarigaku")) _
                + NullReplace.NDec(dr3.Item("D3ShihonWarigaku")) _
                + NullReplace.NDec(dr3.Item("D3ShunyuWarigaku")) _
                + NullReplace.NDec(dr3.Item("Tokubetsuzeigaku")), -2)


                'šº‚ÆŸ“RiœÄ•Wj
                dr3.Item("NoufuJigyozeigaku") = Math.RoundDown( _
                NullReplace.NDec(dr3.Item("YoteiShinkokuZeigaku")) - NullReplace.NDec(dr3.Item("ShuseiJigyozeigaku")), -2)

                ''24”N“x•ÏX—\’èăع¯ߏª¼ÞNĐê‹æ‚ÅÀˆÉگž½4C5C16—S””–{”}—\’è
                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "1" AndAlso _
                        NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) <> "0" AndAlso _
                        NullReplace.NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ChoshuYuyoTekiyoKbn")) AndAlso _
                        0 < NullReplace.NDec(dr3.Item("TominzeiNoufuHojinzei")) + NullReplace.NDec(dr3.Item("NoufuJigyozeigaku")) Then
                    '‘‚ł߁i‚P@''a‚Q
                    dr3.Item("ChoshuYuyoZeiGaku") = NullReplace.NDec(dr3.Item("TominzeiNoufuHojinzei")) + NullReplace.NDec(dr3.Item("NoufuJigyozeigaku"))
                Else
                    dr3.Item("ChoshuYuyoZeiGaku") = 0D
                End If
            Next

            ' Returns the same DataSet instance it received, with its rows changed in place.
            Return ds
        End Function

    End Class


End Namespace
