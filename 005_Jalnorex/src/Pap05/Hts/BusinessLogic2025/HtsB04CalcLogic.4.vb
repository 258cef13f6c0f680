' Fills the computed amount columns of the single M_HtsB04 row from its own input columns and from
' the first rows of other tables in the same DataSet. Most amount lines carry a Sogaku total
' beside Ryuho, ShagaiKingaku and ShagaiKingakuSotogaki columns. Subtotals build as a chain: Calc2
' goes from KariTotal2 to Total, then SashihikiTotal, then KessonKinSashihikiTotal. Calc3 reads
' those KessonKinSashihikiTotal columns to build Sokei and then ShotokuKingaku, so Calc2 has to
' run before Calc3 for its result to be current. CalcJiyo totals the add and subtract detail rows,
' then passes the DataSet to one of two layout routines.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Common.Data


Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsB04CalcLogic
        Inherits BusinessLogicBase

#Region " 計算 "

        Public Function Calc2(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            ' Every write goes to row 0 of M_HtsB04, and every other table is read only at
            ' Rows(0). Each of those tables must hold at least one row, or Rows(0) throws.
            With ds.Tables("M_HtsB04").Rows(0)


                ' Line (202) and line (303) have no Ryuho part, so each Sogaku is a copy of its
                ' ShagaiKingaku column.
                .Item("KanrenshaShiharaiRishiSonkinFusannyuSogaku") = NDec(.Item("KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku"))                                                                                                           '(202)               {F1(201)}                                                               =F1(201)
                .Item("ChokaRishiSonkinSannyuSogaku") = NDec(.Item("ChokaRishiSonkinSannyuShagaiKingaku"))                                                                                                                                     '(303)               {F1(302)}                                                               =F1(302)

                ' This reads the two Sogaku values set just above, so those lines must stay first.
                ' Example: KariTotalSogaku 1,000 + (202) 200 - (303) 50 gives 1,150.
                .Item("KariTotal2Sogaku") = NDec(.Item("KariTotalSogaku")) + NDec(.Item("KanrenshaShiharaiRishiSonkinFusannyuSogaku")) - NDec(.Item("ChokaRishiSonkinSannyuSogaku"))                                                           '(2)                 =(1)+F2(202)–F2(303)
                .Item("KariTotal2Ryuho") = NDec(.Item("KariTotalRyuho"))                                                                                                                                                                        '(2) RYUHO           {F1(1) RYUHO}                                                           =F1(1)
                ' The outside-amount columns move differently: Sotogaki subtracts the (303)
                ' outside amount, while ShagaiKingaku below adds the (202) outside amount.
                .Item("KariTotal2ShagaiKingakuSotogaki") = NDec(.Item("KariTotalShagaiKingakuSotogaki")) - NDec(.Item("ChokaRishiSonkinSannyuShagaiKingaku"))                                                                                  '(2) SHAGAI 外書き   {F1(1) SHAGAI 外書き} = F1(303)                                       =(1)  SHAGAI 外書き-F1(303)
                .Item("KariTotal2ShagaiKingaku") = NDec(.Item("KariTotalShagaiKingaku")) + NDec(.Item("KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku"))                                                                                     '(2) SHAGAI           {F1(1) SHAGAI}                                                          =F1(1) SHAGAI+F1(202)

                ' The Koeki total is taken only when HojinKbn is "1" and KoekiHojinIppanShadanKbn
                ' is False. Every other combination, including any HojinKbn other than "1", takes
                ' the Other total.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("KoekiHojinIppanShadanKbn")) = False Then
                    .Item("SonkinFusannyuKifukinShagaiKingaku") = NDec(ds.Tables("M_HtsB14x02").Rows(0).Item("KoekiSonkinFusannyuSashihikiTotal"))                                                                                               '(204) SHAGAI         {F1(204) SHAGAI}                                                        =F1(204) SHAGAI
                Else
                    .Item("SonkinFusannyuKifukinShagaiKingaku") = NDec(ds.Tables("M_HtsB14x02").Rows(0).Item("OtherSonkinFusannyuSashihikiTotal"))  '(204) SHAGAI         {F1(204) SHAGAI}                                                        =F1(204) SHAGAI
                End If
                ' The Sogaku copy is refreshed after either branch, so it always matches the
                ' outside amount just chosen.
                .Item("SonkinFusannyuKifukinSogaku") = NDec(.Item("SonkinFusannyuKifukinShagaiKingaku"))

                ' When the Kbn flag is False, the outside amount is refreshed from M_HtsB06x01.
                ' When it is True, the value already stored in this row is kept, and only the
                ' Sogaku copy below is refreshed from it.
                If NBool(.Item("KojoShotokuZeiShagaiKingakuKbn")) = False Then
                    .Item("KojoShotokuZeiShagaiKingaku") = NDec(ds.Tables("M_HtsB06x01").Rows(0).Item("KojoShotokuTotal1"))                                                                                                                     '(205) SHAGAI         {F1(205) SHAGAI}                                                        =F1(205) SHAGAI
                End If
                .Item("KojoShotokuZeiSogaku") = NDec(.Item("KojoShotokuZeiShagaiKingaku"))

                ' Uses the same flag pattern as (205), but the source is M_HtsB06x02x02.
                If NBool(.Item("KojoForeignHojinZeiShagaiKingakuKbn")) = False Then
                    .Item("KojoForeignHojinZeiShagaiKingaku") = NDec(ds.Tables("M_HtsB06x02x02").Rows(0).Item("NofuKojoForeignHojinZeiTotal"))                                                                                             '(6)1B SHAGAI        {F1(205) SHAGAI}                                                        =F1(205) SHAGAI
                End If
                .Item("KojoForeignHojinZeiSogaku") = NDec(.Item("KojoForeignHojinZeiShagaiKingaku"))

                .Item("ForeignShotokuZeiSogaku") = NDec(.Item("ForeignShotokuZeiShagaiKingaku"))                                                                                                                                               '(312) SHAGAI        {F1(312) SHAGAI}                                                        =F1(312) SHAGAI
                ' Unlike its neighbours, the Sogaku for this partnership-loss line is taken from
                ' its Ryuho column, and that Ryuho also feeds TotalRyuho.
                .Item("SonkinSannyuKumiaiSonshitsugakuSogaku") = NDec(.Item("SonkinSannyuKumiaiSonshitsugakuRyuho"))

                .Item("TaigaisenpakuSonkinEkikinSogaku") = NDec(.Item("TaigaisenpakuSonkinEkikinShagaiKingaku"))                                                                                                                               '(311) SHAGAI         {F1(311) SHAGAI}                                                        =F1(311) SHAGAI


                ' Eight Sogaku values are summed. The Okinawa Sogaku is an input column that this
                ' method reads but never computes. Example: 1,150 + 100 + 0 + 30 + 20 + 10 + 40 +
                ' 0 gives 1,350.
                .Item("TotalSogaku") = NDec(.Item("KariTotal2Sogaku")) + NDec(.Item("SonkinFusannyuKifukinSogaku")) + NDec(.Item("OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku")) + NDec(.Item("KojoShotokuZeiSogaku")) + NDec(.Item("KojoForeignHojinZeiSogaku")) + NDec(.Item("ForeignShotokuZeiSogaku")) + NDec(.Item("SonkinSannyuKumiaiSonshitsugakuSogaku")) + NDec(.Item("TaigaisenpakuSonkinEkikinSogaku"))                  '(3)                 =(2)+F2(204)+F2(304)+F2(205)+F2(6)1B+F2(312) +F2(326)+F2(311)
                ' Only the partnership-loss Ryuho is added to the carried-over Ryuho, because it
                ' is the only item in this block with a Ryuho part.
                .Item("TotalRyuho") = NDec(.Item("KariTotal2Ryuho")) + NDec(.Item("SonkinSannyuKumiaiSonshitsugakuRyuho"))                                                                                                                                                                            '(3) RYUHO           {F1(1) RYUHO}                                                           =F1(1) RYUHO

                ' Okinawa and Taigaisenpaku outside amounts go into Sotogaki. They are left out of
                ' TotalShagaiKingaku, which instead adds the (204), (205), (6)1B and (312) outside
                ' amounts.
                .Item("TotalShagaiKingakuSotogaki") = NDec(.Item("KariTotal2ShagaiKingakuSotogaki")) + NDec(.Item("OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku")) + NDec(.Item("TaigaisenpakuSonkinEkikinShagaiKingaku"))                '(3)  SHAGAI 外書き  {F1(1) SHAGAI 外書き}                                           =F1(1) SHAGAI 外書き
                .Item("TotalShagaiKingaku") = NDec(.Item("KariTotal2ShagaiKingaku")) + NDec(.Item("SonkinFusannyuKifukinShagaiKingaku")) + NDec(.Item("KojoShotokuZeiShagaiKingaku")) + NDec(.Item("KojoForeignHojinZeiShagaiKingaku")) + NDec(.Item("ForeignShotokuZeiShagaiKingaku"))                                                                            '(3)  SHAGAI         {F1(1) SHAGAI}                                                          =F1(1) SHAGAI+F1(204)+F1(205)+{F1(6)1B+F1(312)}

                ' The (328) and (327) lines have only a Ryuho part, so each Sogaku copies the
                ' Ryuho.
                .Item("EkikinsannyuKeiyakuHaitoSogaku") = NDec(.Item("EkikinsannyuKeiyakuHaitoRyuho"))                                                                                                                                         '(328)  RYUHO        {F1(35) AND F1(39)=1:F1(321)-F1(322)AND F1(35) AND F1(39)=2:0}           =F1(35) AND F1(39)=1:F1(321)-F1(322)AND F1(35) AND F1(39)=2:0
                .Item("TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku") = NDec(.Item("TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho"))                                                                                                         '(327)  RYUHO        {F1(36) AND F1(39)=1:F1(324)-F1(325)AND F1(36) AND F1(39)=2:0}           =F1(36) AND F1(39)=1:F1(324)-F1(325)AND F1(36) AND F1(39)=2:0

                ' Uses the same flag pattern: the outside amount is reloaded from M_HtsB07x01 only
                ' while ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn is False.
                If NBool(.Item("ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn")) = False Then
                    .Item("ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0).Item("ChukanSaigaiSonshitsuKurimodoshiTotal"))                                                                    '(329)  SHAGAI 外書き{F1(35) AND F1(39)<>1     :0AND F1(36) AND F1(39)<>1     :0                              =F1(35) AND F1(39)<>1     :0AND F1(36) AND F1(39)<>1     :0
                End If                                                                                                                                                       'F1(37) AND F1(39)<>1     :0OTHERWISE:F1(319)-F1(320)}                                                              F1(37) AND F1(39)<>1     :0OTHERWISE:F1(319)-F1(320)
                ' The object is assigned without going through NDec, so the Sogaku receives
                ' exactly what the outside-amount column holds.
                .Item("ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku") = .Item("ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku")

                .Item("ItenShisanJotoRiekiSogaku") = NDec(.Item("ItenShisanJotoRiekiShagaiKingaku"))                                                                                                                                           '(36x01)SHAGAI       {F1(36x01) SHAGAI}                                                      =F1(36x01) SHAGAI


                ' (328) and (329) are added and (327) is subtracted. Example: 1,350 + 60 - 25 + 15
                ' + 0 gives 1,400.
                .Item("SashihikiTotalSogaku") = NDec(.Item("TotalSogaku")) + NDec(.Item("EkikinsannyuKeiyakuHaitoSogaku")) - NDec(.Item("TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku")) + NDec(.Item("ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku")) + NDec(.Item("ItenShisanJotoRiekiSogaku"))                                   '(4)                 =(3)+F2(328)-F2(327)+F2(329)+F2(36x01)
                ' The Ryuho side takes only (328) and (327); (329) and (36x01) have no Ryuho part.
                .Item("SashihikiTotalRyuho") = NDec(.Item("TotalRyuho")) + NDec(.Item("EkikinsannyuKeiyakuHaitoRyuho")) - NDec(.Item("TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho"))                                                                                                                        '(4) RYUHO           {F1(3) RYUHO}

                ' Each of the two outside-amount subtotals has its own flag, so either one can be
                ' kept as stored while the other is recalculated.
                If NBool(.Item("SashihikiTotalShagaiKingakuSotogakiKbn")) = False Then
                    .Item("SashihikiTotalShagaiKingakuSotogaki") = NDec(.Item("TotalShagaiKingakuSotogaki")) + NDec(.Item("ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku")) + NDec(.Item("ItenShisanJotoRiekiShagaiKingaku"))       '(4) SHAGAI 外書き   ="F1(3) SHAGAI 外書き"+"F1(329) SHAGAI 外書き"+F1(36x01) SHAGAI
                End If
                If NBool(.Item("SashihikiTotalShagaiKingakuKbn")) = False Then
                    .Item("SashihikiTotalShagaiKingaku") = NDec(.Item("TotalShagaiKingaku"))                                                                                                                                                       '(4)  SHAGAI         =F1(3) SHAGAI
                End If

                ' The loss deduction is filled only when KessonkinSonkinSannyuKbn is "1".
                ' SelectKbn "0" takes the Kosei amount and "1" takes the Saisei amount. Any other
                ' SelectKbn leaves whatever value the column already held. Any other
                ' KessonkinSonkinSannyuKbn forces the amount to 0.
                If NStr(ds.Tables("M_HtsB07x01").Rows(0).Item("KessonkinSonkinSannyuKbn")) = "1" Then
                    Select Case (NStr(ds.Tables("M_HtsB07x03").Rows(0).Item("SelectKbn")))
                        Case "0"
                            .Item("KessonKinSonkinSannyugakuShagaiKingaku") = NDec(ds.Tables("M_HtsB07x03").Rows(0).Item("KoseiTokiKojoGaku"))
                        Case "1"
                            .Item("KessonKinSonkinSannyugakuShagaiKingaku") = NDec(ds.Tables("M_HtsB07x03").Rows(0).Item("SaiseiTokiKojoGaku"))
                        Case Else
                    End Select
                Else
                    .Item("KessonKinSonkinSannyugakuShagaiKingaku") = 0D
                End If

                .Item("KessonKinSonkinSannyugaku") = NDec(.Item("KessonKinSonkinSannyugakuShagaiKingaku"))
                ' The deduction is taken from Sogaku and Sotogaki only; Ryuho and ShagaiKingaku
                ' pass through unchanged. Example: 1,400 - 300 gives 1,300, and a Sotogaki of 500
                ' becomes 200.
                .Item("KessonKinSashihikiTotalSogaku") = NDec(.Item("SashihikiTotalSogaku")) - NDec(.Item("KessonKinSonkinSannyugaku"))
                .Item("KessonKinSashihikiTotalRyuho") = NDec(.Item("SashihikiTotalRyuho"))
                .Item("KessonKinSashihikiTotalShagaiKingakuSotogaki") = NDec(.Item("SashihikiTotalShagaiKingakuSotogaki")) - NDec(.Item("KessonKinSonkinSannyugakuShagaiKingaku"))
                .Item("KessonKinSashihikiTotalShagaiKingaku") = NDec(.Item("SashihikiTotalShagaiKingaku"))


            End With

            ' The same DataSet instance that was passed in is returned, with its M_HtsB04 row
            ' edited in place.
            Return ds

        End Function

        ''' <summary>
        ''' Starts from the KessonKinSashihikiTotal columns written by Calc2 and finishes the chain
        ''' at the ShotokuKingaku columns.
        ''' </summary>
        Public Function Calc3(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            With ds.Tables("M_HtsB04").Rows(0)

                ' Kbn "0" and "1" take the B07x01 total alone, and "2" adds the B07x04 amount to
                ' it. Any other value, including an empty one, leaves the column as it was, and
                ' the Sogaku below copies that old value.
                Select Case NStr(ds.Tables("M_HtsB07x01").Rows(0).Item("KessonkinSonkinSannyuKbn"))
                    Case "0", "1"
                        .Item("KessonKinTokiKojogakuShagaiKingaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0).Item("TokiKojoGakuTotal"))
                    Case "2"
                        .Item("KessonKinTokiKojogakuShagaiKingaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0).Item("TokiKojoGakuTotal")) + NDec(ds.Tables("M_HtsB07x04").Rows(0).Item("TokiKojoGaku"))
                End Select

                .Item("KessonKinTokiKojogakuSogaku") = NDec(.Item("KessonKinTokiKojogakuShagaiKingaku"))


                ' Only Sogaku and Sotogaki are reduced by the current-period deduction; Ryuho and
                ' ShagaiKingaku carry over unchanged.
                .Item("SokeiSogaku") = NDec(.Item("KessonKinSashihikiTotalSogaku")) - NDec(.Item("KessonKinTokiKojogakuSogaku"))
                .Item("SokeiRyuho") = NDec(.Item("KessonKinSashihikiTotalRyuho"))
                .Item("SokeiShagaiKingakuSotogaki") = NDec(.Item("KessonKinSashihikiTotalShagaiKingakuSotogaki")) - NDec(.Item("KessonKinTokiKojogakuShagaiKingaku"))
                .Item("SokeiShagaiKingaku") = NDec(.Item("KessonKinSashihikiTotalShagaiKingaku"))


                ' (305) exists only as an outside amount, so its Sogaku is a copy of it. The
                ' agricultural and urban reserve lines exist only as Ryuho, so their Sogaku copy
                ' the Ryuho.
                .Item("ShinKoshoTankoSpecialKojoSogaku") = NDec(.Item("ShinKoshoTankoSpecialKojoShagaiKingaku"))                                                                                                                               '(305)              {F1(305) SHAGAI}                                      = F 1 ( 305 ) SHAGAI
                .Item("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku") = NDec(.Item("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho"))


                .Item("KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku") = NDec(.Item("KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho"))

                ' This is the one Sogaku in the method built from both parts, because this line
                ' can carry a Ryuho amount and an outside amount together.
                .Item("SpecialKanjokuriireSonkinSannyugakuSogaku") = NDec(.Item("SpecialKanjokuriireSonkinSannyugakuRyuho")) + NDec(.Item("SpecialKanjokuriireSonkinSannyugakuShagaiKingaku"))

                .Item("PatentJotoSpecialKojoSogaku") = NDec(.Item("PatentJotoSpecialKojoShagaiKingaku"))
                .Item("SonkinSannyuZanyoZaisanSogaku") = NDec(.Item("SonkinSannyuZanyoZaisanRyuho"))
                ' Sotogaki subtracts the (305) and patent outside amounts and adds the
                ' special-account outside amount. It is recalculated only while its Kbn flag is
                ' False.
                If NBool(.Item("ShotokuKingakuShagaiKingakuSotogakiKbn")) = False Then
                    .Item("ShotokuKingakuShagaiKingakuSotogaki") = NDec(.Item("SokeiShagaiKingakuSotogaki")) - NDec(.Item("ShinKoshoTankoSpecialKojoShagaiKingaku")) + NDec(.Item("SpecialKanjokuriireSonkinSannyugakuShagaiKingaku")) - NDec(.Item("PatentJotoSpecialKojoShagaiKingaku"))
                End If

                .Item("ShotokuKingakuSogaku") = NDec(.Item("SokeiSogaku")) - NDec(.Item("ShinKoshoTankoSpecialKojoSogaku")) - NDec(.Item("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku")) - NDec(.Item("KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku")) + NDec(.Item("SpecialKanjokuriireSonkinSannyugakuSogaku")) - NDec(.Item("PatentJotoSpecialKojoSogaku")) - NDec(.Item("SonkinSannyuZanyoZaisanSogaku"))
                ' Only the items with a Ryuho part enter here, with the same signs they have in
                ' the Sogaku formula above.
                .Item("ShotokuKingakuRyuho") = NDec(.Item("SokeiRyuho")) - NDec(.Item("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho")) - NDec(.Item("KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho")) + NDec(.Item("SpecialKanjokuriireSonkinSannyugakuRyuho")) - NDec(.Item("SonkinSannyuZanyoZaisanRyuho"))

                ' The flag is read under the name ShotokuKingakuShagaiKingakuiKbn, so renaming the
                ' column requires changing this string.
                If NBool(.Item("ShotokuKingakuShagaiKingakuiKbn")) = False Then
                    .Item("ShotokuKingakuShagaiKingaku") = NDec(.Item("SokeiShagaiKingaku"))
                End If

            End With

            Return ds

        End Function


        ''' <summary>
        ''' Each detail row's Sogaku is its Ryuho plus its outside amount. When the add or subtract
        ''' table has no rows, its loop does nothing.
        ''' </summary>
        Public Function CalcJiyo(ByVal UserContext As UserContextData, _
                                 ByVal ds As DataSet) As DataSet

            For Each r1 As DataRow In ds.Tables("M_HtsB04KasanMeisai").Rows
                With r1
                    .Item("KasanMeisaiSogaku") = NDec(.Item("KasanMeisaiRyuho")) + NDec(.Item("KasanMeisaiShagaiKingaku"))
                End With
            Next
            For Each r1 As DataRow In ds.Tables("M_HtsB04GenzanMeisai").Rows
                With r1
                    .Item("GenzanMeisaiSogaku") = NDec(.Item("GenzanMeisaiRyuho")) + NDec(.Item("GenzanMeisaiShagaiKingaku"))
                End With
            Next

            ' A style Kbn of "0" sends the DataSet to SeisikiYousiki and "1" sends it to
            ' KanniYousiki. Any other value calls neither, and the detail totals above are the
            ' only change.
            If NStr(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) = "0" Then
                ds = SeisikiYousiki(UserContext, ds)
            ElseIf NStr(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) = "1" Then
                ds = KanniYousiki(UserContext, ds)
            End If


            ' In the two dispatched cases, ds holds whatever the called routine returned, which
            ' need not be the instance passed in.
            Return ds
        End Function

#End Region
    End Class

End Namespace
