Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.BusinessLogic.Validation
Imports Jalnorex.Pap05.Framework.BusinessLogic.Validation.ValidationUtility
Imports Jalnorex.Pap05.Framework.BusinessLogic.Parameter.Builder
Imports Jalnorex.Pap05.Framework.BusinessLogic.Parameter
Imports Jalnorex.Pap05.Framework.Common
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.Common
Imports Jalnorex.Pap05.Framework.Data.Database
Imports Jalnorex.Pap05.Framework.Utility
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Common
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' Computes the payment lists of a tax return DataSet. Each method reads the named tables of
    ''' the DataSet passed in, writes its results into them and returns the same DataSet. Each
    ''' basic-info table is expected to hold at least one row.
    ''' </summary>
    <ClassVersionAttribute("1.8.0")>
    Public Class HtsNofugakuCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' These values are the same kbn keys GetBunshi accepts.
        ''' </summary>
        Public Enum ZeimokuKbn
            ''' <summary>
            ''' With IsKeikasochi true, GetBunshi returns 6.3 for this key; otherwise it returns 6.
            ''' </summary>
            Jigyozei = 1
            ''' <summary>
            ''' With IsKeikasochi true, GetBunshi returns 2.3 for this key; otherwise it returns 6.
            ''' </summary>
            ChihoHojin = 2
            ''' <summary>
            ''' With IsKeikasochi true, GetBunshi returns 1.9 for this key; otherwise it returns 6.
            ''' </summary>
            HojinWarigaku = 3
            ''' <summary>
            ''' ShityoListCalc passes this key for the municipal Hojin forecast. GetBunshi receives
            ''' it as an Integer and matches it by numeric value.
            ''' </summary>
            HojinWarigakuShityo = 10
        End Enum
        '==============================================================================
        '
        '　　Name：納付額の計算
        '
        Public Function NofuListCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' This adds no logic of its own; the caller gets whatever DataSet CalcControl returns.
            Dim calc As New HtsNofuzeigakuCalcLogic

            ' A new HtsNofuzeigakuCalcLogic is built on every call, so nothing held by that object
            ' carries over from one call to the next. ds is replaced by its return value before it
            ' is handed back.
            ds = calc.CalcControl(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' For each prefecture detail row, takes the business tax, Chihohojin, Hojin and Kinto
        ''' figures from M_HtsC06 and adds them into the single M_HtsJigyoList row. The DataSet
        ''' passed in is changed in place and returned.
        ''' </summary>
        Public Function JigyoListCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' dr is read only for the JigyoYoshikiKbn test. Every later read of M_HtsBasicInfo
            ' goes through ds.Tables to the same first row.
            Dim dr As DataRow
            ' Holds the M_HtsC06 row matched to the current detail row, or Nothing when Find has
            ' no match. Every figure the With block reads for that detail row comes from it.
            Dim ga_dr As DataRow
            ' The same view serves the unfiltered scan for the "131" prefix and then the filtered
            ' lookup of the client's own office.
            Dim objView As DataView

            dr = ds.Tables("M_HtsBasicInfo").Rows(0)
            ' This method handles only JigyoYoshikiKbn "0"; JigyoListCalcSono2 handles "1". Any
            ' other value leaves ds untouched in both. M_HtsBasicInfo, M_HtsChihoBasicInfo and
            ' M_HtsBeppyoRelation must each hold a row, since Rows(0) is read without a check.
            Select Case NStr(dr("JigyoYoshikiKbn"))
                ' The empty Case "0" lets execution continue past the Select. Every other value
                ' returns the DataSet before anything is read or written.
                Case "0"
                Case Else
                    Return ds
            End Select

            ' Without a list row there is nowhere to store totals, so the method returns before
            ' touching any detail row, even if M_HtsJigyoListMeisai holds rows.
            If ds.Tables("M_HtsJigyoList").Rows.Count = 0 Then
                Return ds
            End If

            Dim Row As DataRow
            Dim Meisai As DataTable
            Dim I As Integer

            ' Only the first M_HtsJigyoList row receives the totals. Any later rows are neither
            ' read nor written.
            Row = ds.Tables("M_HtsJigyoList").Rows(0)
            Meisai = ds.Tables("M_HtsJigyoListMeisai")

            ' Nothing is recalculated unless at least one of the three counts is non-zero.
            ' Otherwise the list, its details and its totals come back unchanged.
            If NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyosyoKensu")) <> 0 OrElse _
               NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("RokugoKensu")) <> 0 OrElse _
               NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NijyugoKensu")) <> 0 Then
                ' Receives the first two characters of ShichosonCode from the first office row
                ' that passes the filter below. It keeps its initial value when no row passes.
                Dim chiku_Kbn As String = ""
                ' The view starts without a filter, so Count and the scan below cover every row of
                ' M_HtsJigyoshoInfo.
                objView = New DataView(ds.Tables("M_HtsJigyoshoInfo"))
                Dim kyotaku_heizen_gaito As Boolean
                Dim findJigyosho As DataRowView
                kyotaku_heizen_gaito = False
                If objView.Count > 0 Then
                    For Each findJigyosho In objView
                        ' Left returns the whole string when it is shorter than three characters,
                        ' so shorter codes cannot match the "131" prefix. The first match ends the
                        ' loop, because one match is enough to set the flag.
                        If Left(NStr(findJigyosho("ShichosonCode")), 3) = "131" Then
                            kyotaku_heizen_gaito = True
                            Exit For
                        End If
                    Next
                End If
                ' The filter keeps rows of the current JimushoID and NaibuID with Shurui '0'. Each
                ' value is inserted into the filter text between single quotes.
                objView.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = '" & UserContext.Komonsaki.NaibuID & "' AND Shurui = '0'"
                If objView.Count > 0 Then
                    ' When several rows pass the filter, only the first in view order is read.
                    chiku_Kbn = Left(NStr(objView(0)("ShichosonCode")), 2)
                End If
                Dim kazei_taisho_gaito As Boolean
                ' Starts True, and only the test below can clear it. OrElse evaluates left to
                ' right, so HojinzeiRaikiYoteiCalc runs even when ShinkokuKbn is "2". For HojinKbn
                ' 0 or 4, its M_HtsB01 or M_HtsNoufuListMeisai row must therefore exist. The
                ' result is taken once, so every detail row uses the same gate.
                kazei_taisho_gaito = True
                ' kazei_taisho_gaito gates only the Hojin and Kinto forecasts; the Jigyo and
                ' Chihohojin forecasts do not read it. HojinzeiRaikiYoteiCalc returns 0 for any
                ' HojinKbn other than 0 and 4. Those cases therefore always fall at or under
                ' 100,000 and get no Hojin or Kinto forecast.
                If HojinzeiRaikiYoteiCalc(UserContext, ds) <= 100000 OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                    kazei_taisho_gaito = False
                End If
                ' Totals are cleared to DBNull, not 0. They are added to only for detail rows that
                ' find a matching M_HtsC06 row. If Meisai is empty or nothing matches, the totals
                ' stay DBNull; ShityoListCalc starts its totals at 0 instead.
                Row("GokeiNenzei") = DBNull.Value
                Row("GokeiTyukanNofu") = DBNull.Value
                Row("GokeiShinkokuNofuUp") = DBNull.Value
                Row("GokeiShinkokuNofuDown") = DBNull.Value
                Row("GokeiMikomiNofu") = DBNull.Value
                Row("GokeiSashihikiNofuUp") = DBNull.Value
                Row("GokeiSashihikiNofuDown") = DBNull.Value
                Row("GokeiRaikiyoteiNofu") = DBNull.Value
                ' The loop runs zero times when Meisai is empty. A detail row does any work only
                ' when the lookup below finds its row.
                For I = 0 To Meisai.Rows.Count - 1
                    ga_dr = _
                        ds.Tables("M_HtsC06").Rows.Find(New Object() {UserContext.JimushoID, _
                                                                      UserContext.Komonsaki.NaibuID, _
                                                                      Meisai.Rows(I)("TodofukenCode")})
                    ' An unmatched detail row keeps every value it had before this call and adds
                    ' nothing to the totals.
                    If Not (IsNothing(ga_dr)) Then
                        With ga_dr
                            ' The annual figure is the interim amount plus the filing amount.
                            ' Example: KakuteiToukiJigyoZeiGaku 300,000 and NofuJigyoZeiGaku
                            ' 500,000 give 800,000, with 300,000 as the interim.
                            Meisai.Rows(I)("JigyoNofuGaku") = NDec(.Item("KakuteiToukiJigyoZeiGaku")) + NDec(.Item("NofuJigyoZeiGaku"))
                            Meisai.Rows(I)("JigyoChukanNofu") = NDec(.Item("KakuteiToukiJigyoZeiGaku"))
                            ' A negative filing amount goes to Up with Down set to 0. Zero or a
                            ' positive amount goes to Down with Up set to 0. Example: -40,000
                            ' gives Up -40,000 and Down 0; 60,000 gives Up 0 and Down 60,000.
                            If NDec(.Item("NofuJigyoZeiGaku")) < 0 Then
                                Meisai.Rows(I)("JigyoShinkokuNofuUp") = NDec(.Item("NofuJigyoZeiGaku"))
                                Meisai.Rows(I)("JigyoShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("JigyoShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("JigyoShinkokuNofuDown") = NDec(.Item("NofuJigyoZeiGaku"))
                            End If
                            ' The estimated payment is copied as it is, with no sign split.
                            Meisai.Rows(I)("JigyoMikomiNofu") = NDec(.Item("NofuJigyoZeiMikomiGaku"))
                            ' The balance SashihikiJigyoZei is split by the same sign rule as the
                            ' filing amount.
                            If NDec(.Item("SashihikiJigyoZei")) < 0 Then
                                Meisai.Rows(I)("JigyoSashihikiNofuUp") = NDec(.Item("SashihikiJigyoZei"))
                                Meisai.Rows(I)("JigyoSashihikiNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("JigyoSashihikiNofuUp") = 0D
                                Meisai.Rows(I)("JigyoSashihikiNofuDown") = NDec(.Item("SashihikiJigyoZei"))
                            End If
                            ' When JigyoRaikiyoteiNofuKbn is set, the forecast already in the row
                            ' is kept and nothing below overwrites it. The combined JigyoDofu
                            ' forecast further down adds that kept value.
                            If NBool(Meisai.Rows(I)("JigyoRaikiyoteiNofuKbn")) = False Then

                                ' SeisanHojinKbn "1" or "2", and HojinKbn "4" below, give a
                                ' forecast of 0 without any division.
                                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "1" OrElse _
                                    NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "2" Then
                                    Meisai.Rows(I)("JigyoRaikiyoteiNofu") = 0D
                                Else
                                    ' bunbo holds the multiplier 6. Example: JigyoNofuGaku
                                    ' 1,200,000 over a JigyoNendoTsukiRoundUp of 12 is 100,000,
                                    ' and times 6 gives 600,000 before RoundDown at -2 digits. The
                                    ' three branches below use the same formula and differ only in
                                    ' which conditions allow a forecast. The conditions are tested
                                    ' in order, and any case not matched gets 0.
                                    Dim bunbo As Decimal
                                    bunbo = 6
                                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                                        Meisai.Rows(I)("JigyoRaikiyoteiNofu") = 0D
                                    Else
                                        ' GaikeiKazeiKbn alone is enough for a forecast, whatever
                                        ' ShinkokuKbn and ShunyuGaku hold. The annual figure is
                                        ' divided by JigyoNendoTsukiRoundUp first and only then
                                        ' multiplied by 6.
                                        If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then
                                            Meisai.Rows(I)("JigyoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(Meisai.Rows(I)("JigyoNofuGaku")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * bunbo, -2)
                                        ElseIf (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse _
                                                NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1") AndAlso _
                                                NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShunyuGaku")) <> 0 Then
                                            Meisai.Rows(I)("JigyoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(Meisai.Rows(I)("JigyoNofuGaku")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * bunbo, -2)
                                        ElseIf NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YokukiChukanShinkokuKbn")) Then
                                            Meisai.Rows(I)("JigyoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(Meisai.Rows(I)("JigyoNofuGaku")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * bunbo, -2)
                                        Else
                                            Meisai.Rows(I)("JigyoRaikiyoteiNofu") = 0D
                                        End If
                                    End If
                                End If

                                ' A negative annual figure would give a negative forecast, so the
                                ' result is floored at 0.
                                If NDec(Meisai.Rows(I)("JigyoRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("JigyoRaikiyoteiNofu") = 0D

                            End If

                            ' Chihohojin follows the business tax pattern: the annual figure is
                            ' TokiChihohojin plus NofusubekiTokubetsuzeigaku, the interim is
                            ' TokiChihohojin, and the filing amount is split by sign.
                            Meisai.Rows(I)("ChihohojinNofuGaku") = NDec(.Item("TokiChihohojin")) + NDec(.Item("NofusubekiTokubetsuzeigaku"))
                            ' Example: TokiChihohojin 100,000 and NofusubekiTokubetsuzeigaku
                            ' 40,000 give an annual figure of 140,000, an interim of 100,000, Up 0
                            ' and Down 40,000.
                            Meisai.Rows(I)("ChihohojinChukanNofu") = NDec(.Item("TokiChihohojin"))
                            If NDec(.Item("NofusubekiTokubetsuzeigaku")) < 0 Then
                                Meisai.Rows(I)("ChihohojinShinkokuNofuUp") = NDec(.Item("NofusubekiTokubetsuzeigaku"))
                                Meisai.Rows(I)("ChihohojinShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("ChihohojinShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("ChihohojinShinkokuNofuDown") = NDec(.Item("NofusubekiTokubetsuzeigaku"))
                            End If
                            ' The Chihohojin estimate comes from MikomiNofuGaku and is not split.
                            Meisai.Rows(I)("ChihohojinMikomiNofu") = NDec(.Item("MikomiNofuGaku"))
                            ' The Chihohojin balance is read from the Sashihiki column of the
                            ' matched row. A negative balance is written to the Up column here.
                            If NDec(.Item("Sashihiki")) < 0 Then
                                Meisai.Rows(I)("ChihohojinSashihikiNofuUp") = NDec(.Item("Sashihiki"))
                            Else
                                Meisai.Rows(I)("ChihohojinSashihikiNofuUp") = 0D
                                Meisai.Rows(I)("ChihohojinSashihikiNofuDown") = NDec(.Item("Sashihiki"))
                            End If
                            ' The Chihohojin forecast runs the SeisanHojinKbn, HojinKbn,
                            ' GaikeiKazeiKbn, ShinkokuKbn with ShunyuGaku, and
                            ' YokukiChukanShinkokuKbn tests in the same order as the business tax
                            ' forecast.
                            If NBool(Meisai.Rows(I)("ChihohojinRaikiyoteiNofuKbn")) = False Then
                                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "1" OrElse _
                                    NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "2" Then
                                    Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = 0
                                Else
                                    ' The annual figure is read back from the detail row written
                                    ' just above, so the forecast is based on TokiChihohojin plus
                                    ' NofusubekiTokubetsuzeigaku.
                                    Dim ChihohojinNofuGaku As Decimal
                                    Dim bunbo As Decimal
                                    ChihohojinNofuGaku = NDec(Meisai.Rows(I)("ChihohojinNofuGaku"))
                                    bunbo = 6
                                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                                        Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = 0D
                                    Else
                                        If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then
                                            ' Example: an annual figure of 240,000 over 12 is
                                            ' 20,000, and times 6 gives 120,000 before RoundDown
                                            ' at -2 digits.
                                            Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = Math.RoundDown(Math.Divide(ChihohojinNofuGaku, NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * bunbo, -2)
                                        ElseIf (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse _
                                                NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1") AndAlso _
                                                NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShunyuGaku")) <> 0 Then
                                            Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = Math.RoundDown(Math.Divide(ChihohojinNofuGaku, NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * bunbo, -2)
                                        ElseIf NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YokukiChukanShinkokuKbn")) Then
                                            Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = Math.RoundDown(Math.Divide(ChihohojinNofuGaku, NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * bunbo, -2)
                                        Else
                                            Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = 0
                                        End If
                                    End If
                                End If
                                ' As with the business tax, a negative annual figure would give a
                                ' negative forecast, so the result is floored at 0.
                                If NDec(Meisai.Rows(I)("ChihohojinRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = 0
                            End If

                            ' Example: SashihikiHojinZeiwariGaku 500,000 less
                            ' SozeiHojinZeiwariKojoGaku 20,000 gives a Hojin annual figure of
                            ' 480,000.
                            Meisai.Rows(I)("HojinNofuGaku") = NDec(.Item("SashihikiHojinZeiwariGaku")) - NDec(.Item("SozeiHojinZeiwariKojoGaku"))
                            ' The Hojin interim is taken straight from
                            ' KakuteiToukiHojinZeiwariGaku and is not derived from the annual
                            ' figure.
                            Meisai.Rows(I)("HojinChukanNofu") = NDec(.Item("KakuteiToukiHojinZeiwariGaku"))
                            ' The Hojin filing amount NofuHojinZeiwariGaku goes through the same
                            ' sign split: negative to Up, zero or positive to Down.
                            If NDec(.Item("NofuHojinZeiwariGaku")) < 0 Then
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = NDec(.Item("NofuHojinZeiwariGaku"))
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = NDec(.Item("NofuHojinZeiwariGaku"))
                            End If
                            ' With the Kbn flag set, this whole block is skipped and the stored
                            ' Hojin forecast stays, including in cases where it would otherwise be
                            ' written as 0.
                            If NBool(Meisai.Rows(I)("HojinRaikiyoteiNofuKbn")) = False Then
                                ' True only when the forecast from HojinzeiRaikiYoteiCalc is above
                                ' 100,000 and ShinkokuKbn is not "2". Otherwise the Hojin forecast
                                ' is 0.
                                If kazei_taisho_gaito Then
                                    ' The ratio is KazeiStandardShitohitokuZeigaku over
                                    ' KazeiStandardZeigaku, and it is 0 when the denominator is 0,
                                    ' so no division happens. Example: 100,000 over 400,000 is
                                    ' 0.25. With HojinZeiwariGaku 400,000, that takes 100,000 off
                                    ' a SashihikiHojinZeiwariGaku of 500,000, leaving 400,000
                                    ' before RoundDown at -1 digits.
                                    Dim KazeiStandardRitsu As Decimal

                                    If NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardZeigaku")) = 0 Then
                                        KazeiStandardRitsu = 0
                                    Else
                                        KazeiStandardRitsu = Math.Divide(NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardShitohitokuZeigaku")), NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardZeigaku")), 10)
                                    End If

                                    Dim KazeiStandardHojinZeiwariGaku As Decimal
                                    ' With a ratio of 0 this share is 0, so the full
                                    ' SashihikiHojinZeiwariGaku goes forward.
                                    KazeiStandardHojinZeiwariGaku = NDec(.Item("HojinZeiwariGaku")) * KazeiStandardRitsu

                                    Dim SashihikiHojinZeiwariGaku As Decimal
                                    SashihikiHojinZeiwariGaku = NDec(.Item("SashihikiHojinZeiwariGaku")) - KazeiStandardHojinZeiwariGaku
                                    ' RoundDown at -1 digits happens before the multiplication by
                                    ' 6 and the division by months, so the forecast starts from a
                                    ' value already cut at that digit.
                                    SashihikiHojinZeiwariGaku = Math.RoundDown(SashihikiHojinZeiwariGaku, -1)

                                    ' A JigyoNendoTsukiRoundUp of 0 gives a forecast of 0 instead
                                    ' of dividing by zero. Here the amount is multiplied by 6
                                    ' before the division. Example: 400,000 times 6 over 12 is
                                    ' 200,000 before RoundDown at -2 digits.
                                    If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 0 Then
                                        Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0
                                    Else
                                        Dim bunyu As Decimal
                                        bunyu = 6
                                        ' Here the multiplication comes before the division,
                                        ' whereas the business tax and Chihohojin forecasts divide
                                        ' first. Math.Divide receives 10 as its third argument in
                                        ' all of them.
                                        Meisai.Rows(I)("HojinRaikiyoteiNofu") = Math.RoundDown(Math.Divide(SashihikiHojinZeiwariGaku * bunyu, NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10), -2)
                                    End If
                                    ' A ratio above 1 can drive the amount negative. Example: a
                                    ' ratio of 1.5 on HojinZeiwariGaku 400,000 takes 600,000 off
                                    ' 500,000, leaving -100,000, so the forecast is floored at 0.
                                    If NDec(Meisai.Rows(I)("HojinRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0
                                Else
                                    ' When kazei_taisho_gaito is False, the Hojin forecast is 0
                                    ' whatever the row's figures are.
                                    Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0D
                                End If
                            End If

                            Meisai.Rows(I)("KintoNofuGaku") = NDec(.Item("KintowariNenKintowariGaku"))
                            Meisai.Rows(I)("KintoChukanNofu") = NDec(.Item("KintowariKakuteiKintowariGaku"))
                            ' Example: a KintowariNofuKintowariGaku of -5,000 gives Up -5,000 and
                            ' Down 0, and 8,000 gives Up 0 and Down 8,000.
                            If NDec(.Item("KintowariNofuKintowariGaku")) < 0 Then
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = NDec(.Item("KintowariNofuKintowariGaku"))
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = NDec(.Item("KintowariNofuKintowariGaku"))
                            End If

                            ' With KintoRaikiyoteiNofuKbn set, the stored Kinto forecast stays and
                            ' the block is skipped.
                            If NBool(Meisai.Rows(I)("KintoRaikiyoteiNofuKbn")) = False Then
                                If kazei_taisho_gaito Then
                                    If NStr(.Item("TodofukenCode")) = "13" AndAlso kyotaku_heizen_gaito Then
                                        If NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 12 Then
                                            ' With 12 months, KintowariGaku is halved. Example:
                                            ' 140,000 times 6 over 12 is 70,000 before RoundDown
                                            ' at -2 digits.
                                            Meisai.Rows(I)("KintoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(ds.Tables("M_HtsC06x04x03").Rows(0)("KintowariGaku")) * 6, 12, 10), -2)
                                        Else
                                            ' With any other month count, KintowariGaku is divided
                                            ' by the months first and then multiplied by 6.
                                            ' Example: 90,000 over 9 is 10,000, and times 6 is
                                            ' 60,000 before RoundDown.
                                            Meisai.Rows(I)("KintoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(ds.Tables("M_HtsC06x04x03").Rows(0)("KintowariGaku")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * 6, -2)
                                        End If
                                    Else
                                        ' Every other case halves KintowariNenGaku, whatever
                                        ' JigyoNendoTsukiRoundUp is. Example: 70,000 times 6 over
                                        ' 12 is 35,000 before RoundDown at -2 digits.
                                        Meisai.Rows(I)("KintoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(.Item("KintowariNenGaku")) * 6, 12, 10), -2)
                                    End If

                                    ' Floors a negative Kinto forecast at 0, as for the other
                                    ' forecasts.
                                    If NDec(Meisai.Rows(I)("KintoRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("KintoRaikiyoteiNofu") = 0
                                Else
                                    ' When kazei_taisho_gaito is False, the Kinto forecast is 0.
                                    Meisai.Rows(I)("KintoRaikiyoteiNofu") = 0D
                                End If
                            End If

                            ' The prefecture annual figure equals HojinNofuGaku plus KintoNofuGaku
                            ' as set above. The Up and Down columns add the Hojin and Kinto splits
                            ' and still carry their signs at this point.
                            Meisai.Rows(I)("DofuNofuGaku") = (NDec(.Item("SashihikiHojinZeiwariGaku")) - NDec(.Item("SozeiHojinZeiwariKojoGaku"))) + NDec(.Item("KintowariNenKintowariGaku"))
                            ' Example: a Hojin interim of 200,000 and a Kinto interim of 35,000
                            ' give a prefecture interim of 235,000.
                            Meisai.Rows(I)("DofuChukanNofu") = NDec(.Item("KakuteiToukiHojinZeiwariGaku")) + NDec(.Item("KintowariKakuteiKintowariGaku"))
                            Meisai.Rows(I)("DofuShinkokuNofuUp") = NDec(Meisai.Rows(I)("HojinShinkokuNofuUp")) + NDec(Meisai.Rows(I)("KintoShinkokuNofuUp"))
                            Meisai.Rows(I)("DofuShinkokuNofuDown") = NDec(Meisai.Rows(I)("HojinShinkokuNofuDown")) + NDec(Meisai.Rows(I)("KintoShinkokuNofuDown"))

                            Dim DofuNofuGaku1 As Decimal
                            ' Example: Hojin Up -30,000 with Kinto Down 0 gives -30,000. With
                            ' netting, Up is then -30,000 and Down is 0.
                            DofuNofuGaku1 = NDec(Meisai.Rows(I)("DofuShinkokuNofuUp")) + NDec(Meisai.Rows(I)("DofuShinkokuNofuDown"))

                            ' When SozeiKokaJuminzeiSosaiKbn is set, the Hojin and Kinto filing
                            ' amounts are netted into one signed figure. A negative net goes to Up
                            ' with Down 0; otherwise it goes to Down with Up 0. Example: Up
                            ' -30,000 and Down 50,000 give Down 20,000 and Up 0. When the flag is
                            ' off, both parts stay as summed above. DofuNofuGaku1 was taken before
                            ' these columns were overwritten.
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If DofuNofuGaku1 < 0 Then
                                    Meisai.Rows(I)("DofuShinkokuNofuUp") = DofuNofuGaku1
                                Else
                                    Meisai.Rows(I)("DofuShinkokuNofuUp") = 0
                                End If
                            End If
                            ' Both netting blocks read DofuNofuGaku1 rather than the columns, so
                            ' their order does not change the result.
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If DofuNofuGaku1 < 0 Then
                                    Meisai.Rows(I)("DofuShinkokuNofuDown") = 0
                                Else
                                    Meisai.Rows(I)("DofuShinkokuNofuDown") = DofuNofuGaku1
                                End If
                            End If

                            ' The prefecture estimate comes from MikomiNofuZei and is not split.
                            ' The g7 balance below reads the Down column as it stands after any
                            ' netting.
                            Meisai.Rows(I)("DofuMikomiNofu") = NDec(.Item("MikomiNofuZei"))
                            Dim g7 As Decimal
                            ' The estimated payment is taken off the Down side only. A shortfall
                            ' (g7 below 0) is added into the Up side, and the Down side floors at
                            ' 0. Example: Up -10,000, Down 50,000 and estimate 80,000 give g7
                            ' -30,000, so SashihikiUp is -40,000 and SashihikiDown is 0.
                            g7 = NDec(Meisai.Rows(I)("DofuShinkokuNofuDown")) - NDec(Meisai.Rows(I)("DofuMikomiNofu"))
                            If g7 < 0 Then
                                Meisai.Rows(I)("DofuSashihikiNofuUp") = NDec(Meisai.Rows(I)("DofuShinkokuNofuUp")) + g7
                            Else
                                Meisai.Rows(I)("DofuSashihikiNofuUp") = NDec(Meisai.Rows(I)("DofuShinkokuNofuUp"))
                            End If
                            If g7 < 0 Then
                                Meisai.Rows(I)("DofuSashihikiNofuDown") = 0
                            Else
                                Meisai.Rows(I)("DofuSashihikiNofuDown") = g7
                            End If

                            ' This adds the stored Hojin and Kinto forecasts, so a value kept
                            ' because its Kbn flag was set counts as entered.
                            Meisai.Rows(I)("DofuRaikiyoteiNofu") = NDec(Meisai.Rows(I)("HojinRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("KintoRaikiyoteiNofu"))

                            Dim g9 As Decimal
                            ' With the netting flag set, the balance is computed again from the
                            ' netted filing amount and overrides both columns written above.
                            ' Example: a net of 20,000 and an estimate of 80,000 give g9 -60,000,
                            ' so SashihikiUp is -60,000 and Down is 0. With the flag off, the g7
                            ' results stand.
                            g9 = DofuNofuGaku1 - NDec(Meisai.Rows(I)("DofuMikomiNofu"))

                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If g9 < 0 Then
                                    Meisai.Rows(I)("DofuSashihikiNofuUp") = g9
                                Else
                                    Meisai.Rows(I)("DofuSashihikiNofuUp") = 0
                                End If
                            End If
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If g9 < 0 Then
                                    Meisai.Rows(I)("DofuSashihikiNofuDown") = 0
                                Else
                                    Meisai.Rows(I)("DofuSashihikiNofuDown") = g9
                                End If
                            End If

                            ' The JigyoDofu columns add the business tax, Chihohojin and
                            ' prefecture figures while every Up/Down column still holds the sign
                            ' split. The totals below are built from these sums.
                            Meisai.Rows(I)("JigyoDofuNofuGaku") = NDec(Meisai.Rows(I)("JigyoNofuGaku")) + NDec(Meisai.Rows(I)("ChihohojinNofuGaku")) + NDec(Meisai.Rows(I)("DofuNofuGaku"))
                            ' Example: interims of 300,000 for business tax, 100,000 for
                            ' Chihohojin and 235,000 for the prefecture give 635,000.
                            Meisai.Rows(I)("JigyoDofuChukanNofu") = NDec(Meisai.Rows(I)("JigyoChukanNofu")) + NDec(Meisai.Rows(I)("ChihohojinChukanNofu")) + NDec(Meisai.Rows(I)("DofuChukanNofu"))
                            Meisai.Rows(I)("JigyoDofuShinkokuNofuUp") = NDec(Meisai.Rows(I)("JigyoShinkokuNofuUp")) + NDec(Meisai.Rows(I)("ChihohojinShinkokuNofuUp")) + NDec(Meisai.Rows(I)("DofuShinkokuNofuUp"))
                            Meisai.Rows(I)("JigyoDofuShinkokuNofuDown") = NDec(Meisai.Rows(I)("JigyoShinkokuNofuDown")) + NDec(Meisai.Rows(I)("ChihohojinShinkokuNofuDown")) + NDec(Meisai.Rows(I)("DofuShinkokuNofuDown"))
                            Meisai.Rows(I)("JigyoDofuMikomiNofu") = NDec(Meisai.Rows(I)("JigyoMikomiNofu")) + NDec(Meisai.Rows(I)("ChihohojinMikomiNofu")) + NDec(Meisai.Rows(I)("DofuMikomiNofu"))
                            Meisai.Rows(I)("JigyoDofuSashihikiNofuUp") = NDec(Meisai.Rows(I)("JigyoSashihikiNofuUp")) + NDec(Meisai.Rows(I)("ChihohojinSashihikiNofuUp")) + NDec(Meisai.Rows(I)("DofuSashihikiNofuUp"))
                            Meisai.Rows(I)("JigyoDofuSashihikiNofuDown") = NDec(Meisai.Rows(I)("JigyoSashihikiNofuDown")) + NDec(Meisai.Rows(I)("ChihohojinSashihikiNofuDown")) + NDec(Meisai.Rows(I)("DofuSashihikiNofuDown"))
                            ' Each of the three forecasts added here may be a value kept by its
                            ' Kbn flag rather than one computed in this call.
                            Meisai.Rows(I)("JigyoDofuRaikiyoteiNofu") = NDec(Meisai.Rows(I)("JigyoRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("ChihohojinRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("DofuRaikiyoteiNofu"))

                            ' Each total adds the JigyoDofu column of the same kind. Example: two
                            ' matched prefectures with JigyoDofuNofuGaku 800,000 and 200,000 give
                            ' a GokeiNenzei of 1,000,000.
                            Row("GokeiNenzei") = NDec(Row("GokeiNenzei")) + NDec(Meisai.Rows(I)("JigyoDofuNofuGaku"))
                            Row("GokeiTyukanNofu") = NDec(Row("GokeiTyukanNofu")) + NDec(Meisai.Rows(I)("JigyoDofuChukanNofu"))
                            Row("GokeiShinkokuNofuUp") = NDec(Row("GokeiShinkokuNofuUp")) + NDec(Meisai.Rows(I)("JigyoDofuShinkokuNofuUp"))
                            Row("GokeiShinkokuNofuDown") = NDec(Row("GokeiShinkokuNofuDown")) + NDec(Meisai.Rows(I)("JigyoDofuShinkokuNofuDown"))
                            Row("GokeiMikomiNofu") = NDec(Row("GokeiMikomiNofu")) + NDec(Meisai.Rows(I)("JigyoDofuMikomiNofu"))
                            Row("GokeiSashihikiNofuUp") = NDec(Row("GokeiSashihikiNofuUp")) + NDec(Meisai.Rows(I)("JigyoDofuSashihikiNofuUp"))
                            Row("GokeiSashihikiNofuDown") = NDec(Row("GokeiSashihikiNofuDown")) + NDec(Meisai.Rows(I)("JigyoDofuSashihikiNofuDown"))
                            Row("GokeiRaikiyoteiNofu") = NDec(Row("GokeiRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("JigyoDofuRaikiyoteiNofu"))

                            ' These moves run only after the row has been added into the JigyoDofu
                            ' sums and the totals. The totals therefore keep the split where
                            ' negatives sit in Up and non-negatives in Down. The detail row then
                            ' ends up with a positive filing amount in the Up column and Down at
                            ' 0. Moving them earlier would shift positive amounts into the Up
                            ' totals. Negative amounts are already in Up and stay there.
                            If NDec(Meisai.Rows(I)("JigyoShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("JigyoShinkokuNofuUp") = NDec(Meisai.Rows(I)("JigyoShinkokuNofuDown"))
                                Meisai.Rows(I)("JigyoShinkokuNofuDown") = 0
                            End If
                            ' The business tax balance columns move in the same way. The Dofu and
                            ' JigyoDofu columns are not moved, so they keep the sign split in the
                            ' detail row.
                            If NDec(Meisai.Rows(I)("JigyoSashihikiNofuDown")) > 0 Then
                                Meisai.Rows(I)("JigyoSashihikiNofuUp") = NDec(Meisai.Rows(I)("JigyoSashihikiNofuDown"))
                                Meisai.Rows(I)("JigyoSashihikiNofuDown") = 0
                            End If

                            ' The same move is applied to the Hojin, Kinto and Chihohojin filing
                            ' columns and to the Chihohojin balance.
                            If NDec(Meisai.Rows(I)("HojinShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = NDec(Meisai.Rows(I)("HojinShinkokuNofuDown"))
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = 0
                            End If
                            If NDec(Meisai.Rows(I)("KintoShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = NDec(Meisai.Rows(I)("KintoShinkokuNofuDown"))
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = 0
                            End If
                            If NDec(Meisai.Rows(I)("ChihohojinShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("ChihohojinShinkokuNofuUp") = NDec(Meisai.Rows(I)("ChihohojinShinkokuNofuDown"))
                                Meisai.Rows(I)("ChihohojinShinkokuNofuDown") = 0
                            End If
                            If NDec(Meisai.Rows(I)("ChihohojinSashihikiNofuDown")) > 0 Then
                                Meisai.Rows(I)("ChihohojinSashihikiNofuUp") = NDec(Meisai.Rows(I)("ChihohojinSashihikiNofuDown"))
                                Meisai.Rows(I)("ChihohojinSashihikiNofuDown") = 0
                            End If
                        End With
                    End If
                Next
            End If

            ' The DataSet returned is the one passed in, with Meisai and the list row changed in
            ' place.
            Return ds

        End Function

        ''' <summary>
        ''' Takes the same steps as JigyoListCalc, runs only for JigyoYoshikiKbn "1", and reads its
        ''' per-prefecture figures from M_HtsC06Sono2. Its business tax and Chihohojin forecasts are
        ''' not gated by GaikeiKazeiKbn, ShinkokuKbn, ShunyuGaku or YokukiChukanShinkokuKbn. The
        ''' Hojin and Kinto forecasts, the netting, the sign moves and the totals follow
        ''' JigyoListCalc.
        ''' </summary>
        Public Function JigyoListCalcSono2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim dr As DataRow
            Dim ga_dr As DataRow
            Dim objView As DataView

            ' Rows(0) throws when M_HtsBasicInfo is empty, so the table must hold a row before
            ' either list method is called.
            dr = ds.Tables("M_HtsBasicInfo").Rows(0)
            Select Case NStr(dr("JigyoYoshikiKbn"))
                ' The empty Case "1" lets execution continue. Every other value returns the
                ' DataSet unchanged, so when both list methods are called, at most one of them
                ' acts.
                Case "1"
                Case Else
                    Return ds
            End Select

            ' As in JigyoListCalc, no list row means no place for totals, so the method returns
            ' early.
            If ds.Tables("M_HtsJigyoList").Rows.Count = 0 Then
                Return ds
            End If

            Dim Row As DataRow
            Dim Meisai As DataTable
            Dim I As Integer

            ' Only the first list row takes the totals; any later rows are left as they are.
            Row = ds.Tables("M_HtsJigyoList").Rows(0)
            Meisai = ds.Tables("M_HtsJigyoListMeisai")

            If NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyosyoKensu")) <> 0 OrElse _
               NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("RokugoKensu")) <> 0 OrElse _
               NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NijyugoKensu")) <> 0 Then
                Dim chiku_Kbn As String = ""
                ' The view starts unfiltered over every row of M_HtsJigyoshoInfo, for the "131"
                ' prefix scan.
                objView = New DataView(ds.Tables("M_HtsJigyoshoInfo"))
                Dim kyotaku_heizen_gaito As Boolean
                Dim findJigyosho As DataRowView
                kyotaku_heizen_gaito = False
                If objView.Count > 0 Then
                    ' The scan covers the whole table, because RowFilter is only set afterwards.
                    For Each findJigyosho In objView
                        If Left(NStr(findJigyosho("ShichosonCode")), 3) = "131" Then
                            kyotaku_heizen_gaito = True
                            Exit For
                        End If
                    Next
                End If
                ' The filter keeps the current JimushoID and NaibuID with Shurui '0'; only the
                ' first row passing it sets chiku_Kbn.
                objView.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = '" & UserContext.Komonsaki.NaibuID & "' AND Shurui = '0'"
                If objView.Count > 0 Then
                    chiku_Kbn = Left(NStr(objView(0)("ShichosonCode")), 2)
                End If
                Dim kazei_taisho_gaito As Boolean
                kazei_taisho_gaito = True
                ' The same gate as in JigyoListCalc, taken once before the loop. The M_HtsB01 or
                ' M_HtsNoufuListMeisai row that HojinzeiRaikiYoteiCalc reads is needed even when
                ' ShinkokuKbn is "2".
                If HojinzeiRaikiYoteiCalc(UserContext, ds) <= 100000 OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                    kazei_taisho_gaito = False
                End If
                ' The totals are cleared to DBNull, as in JigyoListCalc, before any detail row is
                ' added.
                Row("GokeiNenzei") = DBNull.Value
                Row("GokeiTyukanNofu") = DBNull.Value
                Row("GokeiShinkokuNofuUp") = DBNull.Value
                Row("GokeiShinkokuNofuDown") = DBNull.Value
                Row("GokeiMikomiNofu") = DBNull.Value
                Row("GokeiSashihikiNofuUp") = DBNull.Value
                Row("GokeiSashihikiNofuDown") = DBNull.Value
                Row("GokeiRaikiyoteiNofu") = DBNull.Value
                For I = 0 To Meisai.Rows.Count - 1
                    ' A detail row with no match in M_HtsC06Sono2 is skipped and keeps its earlier
                    ' values, and totals stay DBNull if nothing matches.
                    ga_dr = _
                        ds.Tables("M_HtsC06Sono2").Rows.Find(New Object() {UserContext.JimushoID, _
                                                                      UserContext.Komonsaki.NaibuID, _
                                                                      Meisai.Rows(I)("TodofukenCode")})
                    If Not (IsNothing(ga_dr)) Then
                        With ga_dr
                            ' Example: KakuteiToukiJigyoZeiGaku 300,000 and NofuJigyoZeiGaku
                            ' -50,000 give an annual figure of 250,000, an interim of 300,000, Up
                            ' -50,000 and Down 0.
                            Meisai.Rows(I)("JigyoNofuGaku") = NDec(.Item("KakuteiToukiJigyoZeiGaku")) + NDec(.Item("NofuJigyoZeiGaku"))
                            Meisai.Rows(I)("JigyoChukanNofu") = NDec(.Item("KakuteiToukiJigyoZeiGaku"))
                            If NDec(.Item("NofuJigyoZeiGaku")) < 0 Then
                                Meisai.Rows(I)("JigyoShinkokuNofuUp") = NDec(.Item("NofuJigyoZeiGaku"))
                                Meisai.Rows(I)("JigyoShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("JigyoShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("JigyoShinkokuNofuDown") = NDec(.Item("NofuJigyoZeiGaku"))
                            End If
                            Meisai.Rows(I)("JigyoMikomiNofu") = NDec(.Item("NofuJigyoZeiMikomiGaku"))
                            If NDec(.Item("SashihikiJigyoZei")) < 0 Then
                                Meisai.Rows(I)("JigyoSashihikiNofuUp") = NDec(.Item("SashihikiJigyoZei"))
                                Meisai.Rows(I)("JigyoSashihikiNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("JigyoSashihikiNofuUp") = 0D
                                Meisai.Rows(I)("JigyoSashihikiNofuDown") = NDec(.Item("SashihikiJigyoZei"))
                            End If
                            ' With JigyoRaikiyoteiNofuKbn set, the stored business tax forecast
                            ' stays, and the combined forecast below adds it.
                            If NBool(Meisai.Rows(I)("JigyoRaikiyoteiNofuKbn")) = False Then

                                ' SeisanHojinKbn "1" or "2" gives a forecast of 0, as in
                                ' JigyoListCalc.
                                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "1" OrElse _
                                    NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "2" Then
                                    Meisai.Rows(I)("JigyoRaikiyoteiNofu") = 0D
                                Else
                                    Dim bunbo As Decimal
                                    bunbo = 6
                                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                                        Meisai.Rows(I)("JigyoRaikiyoteiNofu") = 0D
                                    Else
                                        ' No further condition is checked before the forecast.
                                        ' Example: 1,200,000 over 12 times 6 is 600,000 before
                                        ' RoundDown.
                                        Meisai.Rows(I)("JigyoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(Meisai.Rows(I)("JigyoNofuGaku")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * bunbo, -2)
                                    End If
                                End If

                                If NDec(Meisai.Rows(I)("JigyoRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("JigyoRaikiyoteiNofu") = 0D

                            End If

                            ' The Chihohojin annual, interim, filing and estimate figures use the
                            ' same columns and sign rules as in JigyoListCalc.
                            Meisai.Rows(I)("ChihohojinNofuGaku") = NDec(.Item("TokiChihohojin")) + NDec(.Item("NofusubekiTokubetsuzeigaku"))
                            Meisai.Rows(I)("ChihohojinChukanNofu") = NDec(.Item("TokiChihohojin"))
                            If NDec(.Item("NofusubekiTokubetsuzeigaku")) < 0 Then
                                Meisai.Rows(I)("ChihohojinShinkokuNofuUp") = NDec(.Item("NofusubekiTokubetsuzeigaku"))
                                Meisai.Rows(I)("ChihohojinShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("ChihohojinShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("ChihohojinShinkokuNofuDown") = NDec(.Item("NofusubekiTokubetsuzeigaku"))
                            End If
                            Meisai.Rows(I)("ChihohojinMikomiNofu") = NDec(.Item("MikomiNofuGaku"))
                            If NDec(.Item("Sashihiki")) < 0 Then
                                Meisai.Rows(I)("ChihohojinSashihikiNofuUp") = NDec(.Item("Sashihiki"))
                            Else
                                Meisai.Rows(I)("ChihohojinSashihikiNofuUp") = 0D
                                Meisai.Rows(I)("ChihohojinSashihikiNofuDown") = NDec(.Item("Sashihiki"))
                            End If
                            ' With ChihohojinRaikiyoteiNofuKbn set, the stored Chihohojin forecast
                            ' stays.
                            If NBool(Meisai.Rows(I)("ChihohojinRaikiyoteiNofuKbn")) = False Then
                                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "1" OrElse _
                                    NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "2" Then
                                    Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = 0
                                Else
                                    Dim ChihohojinNofuGaku As Decimal
                                    Dim bunbo As Decimal
                                    ChihohojinNofuGaku = NDec(Meisai.Rows(I)("ChihohojinNofuGaku"))
                                    bunbo = 6
                                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                                        Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = 0D
                                    Else
                                        ' As with the business tax forecast here, only
                                        ' SeisanHojinKbn and HojinKbn gate this. Example: an
                                        ' annual figure of 240,000 over 12, times 6, is 120,000
                                        ' before RoundDown at -2 digits.
                                        Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = Math.RoundDown(Math.Divide(ChihohojinNofuGaku, NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * bunbo, -2)
                                    End If
                                End If
                                If NDec(Meisai.Rows(I)("ChihohojinRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("ChihohojinRaikiyoteiNofu") = 0
                            End If

                            ' The Hojin figures use the same columns as in JigyoListCalc:
                            ' SashihikiHojinZeiwariGaku less SozeiHojinZeiwariKojoGaku for the
                            ' annual figure.
                            Meisai.Rows(I)("HojinNofuGaku") = NDec(.Item("SashihikiHojinZeiwariGaku")) - NDec(.Item("SozeiHojinZeiwariKojoGaku"))
                            Meisai.Rows(I)("HojinChukanNofu") = NDec(.Item("KakuteiToukiHojinZeiwariGaku"))
                            If NDec(.Item("NofuHojinZeiwariGaku")) < 0 Then
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = NDec(.Item("NofuHojinZeiwariGaku"))
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = NDec(.Item("NofuHojinZeiwariGaku"))
                            End If
                            ' The Hojin forecast matches JigyoListCalc: the ratio, RoundDown at -1
                            ' digits, then multiplication by 6 before the division by months.
                            If NBool(Meisai.Rows(I)("HojinRaikiyoteiNofuKbn")) = False Then
                                If kazei_taisho_gaito Then
                                    Dim KazeiStandardRitsu As Decimal

                                    If NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardZeigaku")) = 0 Then
                                        KazeiStandardRitsu = 0
                                    Else
                                        KazeiStandardRitsu = Math.Divide(NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardShitohitokuZeigaku")), NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardZeigaku")), 10)
                                    End If

                                    Dim KazeiStandardHojinZeiwariGaku As Decimal
                                    KazeiStandardHojinZeiwariGaku = NDec(.Item("HojinZeiwariGaku")) * KazeiStandardRitsu

                                    Dim SashihikiHojinZeiwariGaku As Decimal
                                    SashihikiHojinZeiwariGaku = NDec(.Item("SashihikiHojinZeiwariGaku")) - KazeiStandardHojinZeiwariGaku
                                    SashihikiHojinZeiwariGaku = Math.RoundDown(SashihikiHojinZeiwariGaku, -1)

                                    If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 0 Then
                                        Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0
                                    Else
                                        Dim bunyu As Decimal
                                        bunyu = 6
                                        ' Example: 400,000 times 6 over 9 months is about 266,667
                                        ' before RoundDown at -2 digits.
                                        Meisai.Rows(I)("HojinRaikiyoteiNofu") = Math.RoundDown(Math.Divide(SashihikiHojinZeiwariGaku * bunyu, NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10), -2)
                                    End If

                                    If NDec(Meisai.Rows(I)("HojinRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0
                                Else
                                    Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0D
                                End If
                            End If

                            ' The Kinto figures use the same columns and sign split as in
                            ' JigyoListCalc.
                            Meisai.Rows(I)("KintoNofuGaku") = NDec(.Item("KintowariNenKintowariGaku"))
                            Meisai.Rows(I)("KintoChukanNofu") = NDec(.Item("KintowariKakuteiKintowariGaku"))
                            If NDec(.Item("KintowariNofuKintowariGaku")) < 0 Then
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = NDec(.Item("KintowariNofuKintowariGaku"))
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = NDec(.Item("KintowariNofuKintowariGaku"))
                            End If

                            If NBool(Meisai.Rows(I)("KintoRaikiyoteiNofuKbn")) = False Then
                                If kazei_taisho_gaito Then
                                    ' The same M_HtsC06x04x03 case as in JigyoListCalc. That table
                                    ' needs a row whenever this branch is taken.
                                    If NStr(.Item("TodofukenCode")) = "13" AndAlso kyotaku_heizen_gaito Then
                                        If NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 12 Then
                                            Meisai.Rows(I)("KintoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(ds.Tables("M_HtsC06x04x03").Rows(0)("KintowariGaku")) * 6, 12, 10), -2)
                                        Else
                                            Meisai.Rows(I)("KintoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(ds.Tables("M_HtsC06x04x03").Rows(0)("KintowariGaku")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * 6, -2)
                                        End If
                                    Else
                                        ' Example: a KintowariNenGaku of 50,000 times 6 over 12
                                        ' gives 25,000 before RoundDown.
                                        Meisai.Rows(I)("KintoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(.Item("KintowariNenGaku")) * 6, 12, 10), -2)
                                    End If

                                    If NDec(Meisai.Rows(I)("KintoRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("KintoRaikiyoteiNofu") = 0
                                Else
                                    Meisai.Rows(I)("KintoRaikiyoteiNofu") = 0D
                                End If
                            End If

                            ' Example: SashihikiHojinZeiwariGaku 500,000 less 20,000, plus
                            ' KintowariNenKintowariGaku 70,000, gives 550,000.
                            Meisai.Rows(I)("DofuNofuGaku") = (NDec(.Item("SashihikiHojinZeiwariGaku")) - NDec(.Item("SozeiHojinZeiwariKojoGaku"))) + NDec(.Item("KintowariNenKintowariGaku"))
                            Meisai.Rows(I)("DofuChukanNofu") = NDec(.Item("KakuteiToukiHojinZeiwariGaku")) + NDec(.Item("KintowariKakuteiKintowariGaku"))
                            Meisai.Rows(I)("DofuShinkokuNofuUp") = NDec(Meisai.Rows(I)("HojinShinkokuNofuUp")) + NDec(Meisai.Rows(I)("KintoShinkokuNofuUp"))
                            Meisai.Rows(I)("DofuShinkokuNofuDown") = NDec(Meisai.Rows(I)("HojinShinkokuNofuDown")) + NDec(Meisai.Rows(I)("KintoShinkokuNofuDown"))
                            Dim DofuNofuGaku1 As Decimal
                            ' Example: Up -10,000 and Down 40,000 give 30,000. With netting, Up
                            ' becomes 0 and Down 30,000.
                            DofuNofuGaku1 = NDec(Meisai.Rows(I)("DofuShinkokuNofuUp")) + NDec(Meisai.Rows(I)("DofuShinkokuNofuDown"))
                            ' The netting under SozeiKokaJuminzeiSosaiKbn works as in
                            ' JigyoListCalc: one signed figure goes to Up if negative and to Down
                            ' otherwise.
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If DofuNofuGaku1 < 0 Then
                                    Meisai.Rows(I)("DofuShinkokuNofuUp") = DofuNofuGaku1
                                Else
                                    Meisai.Rows(I)("DofuShinkokuNofuUp") = 0
                                End If
                            End If
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If DofuNofuGaku1 < 0 Then
                                    Meisai.Rows(I)("DofuShinkokuNofuDown") = 0
                                Else
                                    Meisai.Rows(I)("DofuShinkokuNofuDown") = DofuNofuGaku1
                                End If
                            End If

                            ' The prefecture estimate is copied unsplit. g7 below reads the Down
                            ' column after any netting.
                            Meisai.Rows(I)("DofuMikomiNofu") = NDec(.Item("MikomiNofuZei"))
                            Dim g7 As Decimal
                            ' A shortfall against the estimate is added into Up, and Down floors
                            ' at 0.
                            g7 = NDec(Meisai.Rows(I)("DofuShinkokuNofuDown")) - NDec(Meisai.Rows(I)("DofuMikomiNofu"))
                            If g7 < 0 Then
                                Meisai.Rows(I)("DofuSashihikiNofuUp") = NDec(Meisai.Rows(I)("DofuShinkokuNofuUp")) + g7
                            Else
                                Meisai.Rows(I)("DofuSashihikiNofuUp") = NDec(Meisai.Rows(I)("DofuShinkokuNofuUp"))
                            End If
                            If g7 < 0 Then
                                Meisai.Rows(I)("DofuSashihikiNofuDown") = 0
                            Else
                                Meisai.Rows(I)("DofuSashihikiNofuDown") = g7
                            End If

                            ' The prefecture forecast is the sum of the stored Hojin and Kinto
                            ' forecasts, kept or computed.
                            Meisai.Rows(I)("DofuRaikiyoteiNofu") = NDec(Meisai.Rows(I)("HojinRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("KintoRaikiyoteiNofu"))
                            Dim g9 As Decimal
                            ' With the netting flag set, this overrides both balance columns using
                            ' the netted amount minus the estimate.
                            g9 = DofuNofuGaku1 - NDec(Meisai.Rows(I)("DofuMikomiNofu"))
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If g9 < 0 Then
                                    Meisai.Rows(I)("DofuSashihikiNofuUp") = g9
                                Else
                                    Meisai.Rows(I)("DofuSashihikiNofuUp") = 0
                                End If
                            End If
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If g9 < 0 Then
                                    Meisai.Rows(I)("DofuSashihikiNofuDown") = 0
                                Else
                                    Meisai.Rows(I)("DofuSashihikiNofuDown") = g9
                                End If
                            End If

                            ' The JigyoDofu sums are built while the Up and Down columns still
                            ' carry the sign split, as in JigyoListCalc.
                            Meisai.Rows(I)("JigyoDofuNofuGaku") = NDec(Meisai.Rows(I)("JigyoNofuGaku")) + NDec(Meisai.Rows(I)("ChihohojinNofuGaku")) + NDec(Meisai.Rows(I)("DofuNofuGaku"))
                            Meisai.Rows(I)("JigyoDofuChukanNofu") = NDec(Meisai.Rows(I)("JigyoChukanNofu")) + NDec(Meisai.Rows(I)("ChihohojinChukanNofu")) + NDec(Meisai.Rows(I)("DofuChukanNofu"))
                            Meisai.Rows(I)("JigyoDofuShinkokuNofuUp") = NDec(Meisai.Rows(I)("JigyoShinkokuNofuUp")) + NDec(Meisai.Rows(I)("ChihohojinShinkokuNofuUp")) + NDec(Meisai.Rows(I)("DofuShinkokuNofuUp"))
                            Meisai.Rows(I)("JigyoDofuShinkokuNofuDown") = NDec(Meisai.Rows(I)("JigyoShinkokuNofuDown")) + NDec(Meisai.Rows(I)("ChihohojinShinkokuNofuDown")) + NDec(Meisai.Rows(I)("DofuShinkokuNofuDown"))
                            Meisai.Rows(I)("JigyoDofuMikomiNofu") = NDec(Meisai.Rows(I)("JigyoMikomiNofu")) + NDec(Meisai.Rows(I)("ChihohojinMikomiNofu")) + NDec(Meisai.Rows(I)("DofuMikomiNofu"))
                            Meisai.Rows(I)("JigyoDofuSashihikiNofuUp") = NDec(Meisai.Rows(I)("JigyoSashihikiNofuUp")) + NDec(Meisai.Rows(I)("ChihohojinSashihikiNofuUp")) + NDec(Meisai.Rows(I)("DofuSashihikiNofuUp"))
                            Meisai.Rows(I)("JigyoDofuSashihikiNofuDown") = NDec(Meisai.Rows(I)("JigyoSashihikiNofuDown")) + NDec(Meisai.Rows(I)("ChihohojinSashihikiNofuDown")) + NDec(Meisai.Rows(I)("DofuSashihikiNofuDown"))
                            Meisai.Rows(I)("JigyoDofuRaikiyoteiNofu") = NDec(Meisai.Rows(I)("JigyoRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("ChihohojinRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("DofuRaikiyoteiNofu"))

                            ' Each matched row adds its JigyoDofu sums into the list row, so
                            ' unmatched prefectures contribute nothing.
                            Row("GokeiNenzei") = NDec(Row("GokeiNenzei")) + NDec(Meisai.Rows(I)("JigyoDofuNofuGaku"))
                            Row("GokeiTyukanNofu") = NDec(Row("GokeiTyukanNofu")) + NDec(Meisai.Rows(I)("JigyoDofuChukanNofu"))
                            Row("GokeiShinkokuNofuUp") = NDec(Row("GokeiShinkokuNofuUp")) + NDec(Meisai.Rows(I)("JigyoDofuShinkokuNofuUp"))
                            Row("GokeiShinkokuNofuDown") = NDec(Row("GokeiShinkokuNofuDown")) + NDec(Meisai.Rows(I)("JigyoDofuShinkokuNofuDown"))
                            Row("GokeiMikomiNofu") = NDec(Row("GokeiMikomiNofu")) + NDec(Meisai.Rows(I)("JigyoDofuMikomiNofu"))
                            Row("GokeiSashihikiNofuUp") = NDec(Row("GokeiSashihikiNofuUp")) + NDec(Meisai.Rows(I)("JigyoDofuSashihikiNofuUp"))
                            Row("GokeiSashihikiNofuDown") = NDec(Row("GokeiSashihikiNofuDown")) + NDec(Meisai.Rows(I)("JigyoDofuSashihikiNofuDown"))
                            Row("GokeiRaikiyoteiNofu") = NDec(Row("GokeiRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("JigyoDofuRaikiyoteiNofu"))

                            ' As in JigyoListCalc, these moves come after the totals so the totals
                            ' keep the sign split, while the detail row shows positive amounts in
                            ' Up.
                            If NDec(Meisai.Rows(I)("JigyoShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("JigyoShinkokuNofuUp") = NDec(Meisai.Rows(I)("JigyoShinkokuNofuDown"))
                                Meisai.Rows(I)("JigyoShinkokuNofuDown") = 0
                            End If
                            If NDec(Meisai.Rows(I)("JigyoSashihikiNofuDown")) > 0 Then
                                Meisai.Rows(I)("JigyoSashihikiNofuUp") = NDec(Meisai.Rows(I)("JigyoSashihikiNofuDown"))
                                Meisai.Rows(I)("JigyoSashihikiNofuDown") = 0
                            End If

                            If NDec(Meisai.Rows(I)("HojinShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = NDec(Meisai.Rows(I)("HojinShinkokuNofuDown"))
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = 0
                            End If
                            If NDec(Meisai.Rows(I)("KintoShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = NDec(Meisai.Rows(I)("KintoShinkokuNofuDown"))
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = 0
                            End If
                            If NDec(Meisai.Rows(I)("ChihohojinShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("ChihohojinShinkokuNofuUp") = NDec(Meisai.Rows(I)("ChihohojinShinkokuNofuDown"))
                                Meisai.Rows(I)("ChihohojinShinkokuNofuDown") = 0
                            End If
                            If NDec(Meisai.Rows(I)("ChihohojinSashihikiNofuDown")) > 0 Then
                                Meisai.Rows(I)("ChihohojinSashihikiNofuUp") = NDec(Meisai.Rows(I)("ChihohojinSashihikiNofuDown"))
                                Meisai.Rows(I)("ChihohojinSashihikiNofuDown") = 0
                            End If
                        End With
                    End If
                Next
            End If

            Return ds

        End Function

        ''' <summary>
        ''' For each municipality detail row, takes the figures from M_HtsC20Meisai, looked up by
        ''' JimushoID, NaibuID and ShichosonCode. That table needs a primary key in that order. The
        ''' results are added into the single M_HtsShityoList row. This runs whatever
        ''' JigyoYoshikiKbn is, and changes nothing unless one of the three counts is non-zero.
        ''' </summary>
        Public Function ShityoListCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Holds the M_HtsC20Meisai row for the current municipality, or Nothing when Find has
            ' no match.
            Dim gaku_dr As DataRow
            ' A new view is built for each detail row that reaches the Kinto forecast.
            Dim objView As DataView
            ' Walks the filtered office rows for the current municipality.
            Dim findView As DataRowView

            ' There is no JigyoYoshikiKbn test here. Only an empty M_HtsShityoList makes the
            ' method return at once.
            If ds.Tables("M_HtsShityoList").Rows.Count = 0 Then
                Return ds
            End If

            Dim Row As DataRow
            Dim Meisai As DataTable
            Dim I As Integer

            ' Only the first M_HtsShityoList row takes the totals.
            Row = ds.Tables("M_HtsShityoList").Rows(0)
            ' Meisai rows are per municipality, and each one's ShichosonCode is the third key part
            ' of the lookup.
            Meisai = ds.Tables("M_HtsShityoListMeisai")

            ' The first M_HtsChihoBasicInfo row must exist. With all three counts at 0, the list
            ' and its details stay as they were.
            If NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyosyoKensu")) <> 0 OrElse _
               NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("RokugoKensu")) <> 0 OrElse _
               NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NijyugoKensu")) <> 0 Then

                ' Totals start at 0 here, so they read 0 rather than DBNull when no detail row
                ' finds a match.
                Row("GokeiNenzei") = 0D
                Row("GokeiTyukanNofu") = 0D
                Row("GokeiShinkokuNofuUp") = 0D
                Row("GokeiShinkokuNofuDown") = 0D
                Row("GokeiMikomiNofu") = 0D
                Row("GokeiSashihikiNofuUp") = 0D
                Row("GokeiSashihikiNofuDown") = 0D
                Row("GokeiRaikiyoteiNofu") = 0D

                ' The same gate as the prefecture lists, taken once before the loop; it controls
                ' both the municipal Hojin forecast and the municipal Kinto forecast.
                Dim kazei_taisho_gaito As Boolean
                kazei_taisho_gaito = True
                If HojinzeiRaikiYoteiCalc(UserContext, ds) <= 100000 OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                    kazei_taisho_gaito = False
                End If

                ' The loop runs zero times when Meisai is empty.
                For I = 0 To Meisai.Rows.Count - 1
                    gaku_dr = _
                        ds.Tables("M_HtsC20Meisai").Rows.Find(New Object() {UserContext.JimushoID, _
                                                                      UserContext.Komonsaki.NaibuID, _
                                                                      Meisai.Rows(I)("ShichosonCode")})
                    ' An unmatched municipality keeps its earlier values and adds nothing to the
                    ' totals.
                    If Not (IsNothing(gaku_dr)) Then
                        With gaku_dr
                            ' The deduction column here is SozeiJoyakuHojinKojoGaku, not the
                            ' SozeiHojinZeiwariKojoGaku that the prefecture lists use. Example:
                            ' 300,000 less 10,000 gives 290,000.
                            Meisai.Rows(I)("HojinNofuGaku") = NDec(.Item("SashihikiHojinZeiwariGaku")) - NDec(.Item("SozeiJoyakuHojinKojoGaku"))
                            Meisai.Rows(I)("HojinChukanNofu") = NDec(.Item("KakuteiToukiHojinZeiwariGaku"))
                            ' A negative NofuHojinZeiwariGaku goes to Up with Down 0; zero or a
                            ' positive amount goes to Down with Up 0.
                            If NDec(.Item("NofuHojinZeiwariGaku")) < 0 Then
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = NDec(.Item("NofuHojinZeiwariGaku"))
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = NDec(.Item("NofuHojinZeiwariGaku"))
                            End If
                            ' With HojinRaikiyoteiNofuKbn set, the stored municipal Hojin forecast
                            ' stays.
                            If NBool(Meisai.Rows(I)("HojinRaikiyoteiNofuKbn")) = False Then
                                If kazei_taisho_gaito Then
                                    Dim KazeiStandardRitsu As Decimal
                                    ' The ratio is read from M_HtsChihoBasicInfo, as in the
                                    ' prefecture lists, and is 0 when KazeiStandardZeigaku is 0.
                                    If NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardZeigaku")) = 0 Then
                                        KazeiStandardRitsu = 0
                                    Else
                                        KazeiStandardRitsu = Math.Divide(NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardShitohitokuZeigaku")), NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardZeigaku")), 10)
                                    End If

                                    Dim KazeiStandardHojinZeiwariGaku As Decimal
                                    ' ShichosonBunkatukbn "0" takes KazeiStandardHojinZeiwariGaku;
                                    ' any other value takes the Multi column. This is the same
                                    ' test HasBunkatsu makes.
                                    If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn")) = "0" Then
                                        KazeiStandardHojinZeiwariGaku = NDec(.Item("KazeiStandardHojinZeiwariGaku")) * KazeiStandardRitsu
                                    Else
                                        KazeiStandardHojinZeiwariGaku = NDec(.Item("KazeiStandardHojinZeiwariGakuMulti")) * KazeiStandardRitsu
                                    End If

                                    Dim SashihikiHojinZeiwariGaku As Decimal
                                    SashihikiHojinZeiwariGaku = NDec(.Item("SashihikiHojinZeiwariGaku")) - KazeiStandardHojinZeiwariGaku
                                    ' RoundDown at -1 digits comes before the multiplication, as
                                    ' in the prefecture Hojin forecast.
                                    SashihikiHojinZeiwariGaku = Math.RoundDown(SashihikiHojinZeiwariGaku, -1)

                                    ' A month count of 0 gives a forecast of 0 before GetBunshi is
                                    ' called or any division happens.
                                    If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 0 Then
                                        Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0
                                    Else
                                        Dim bunbo As Decimal
                                        ' GetBunshi with kbn 10 gives 3.7 when IsKeikasochi holds,
                                        ' otherwise 6. Example: 400,000 times 3.7 over 12 is about
                                        ' 123,333 before RoundDown at -2 digits; with 6 it is
                                        ' 200,000.
                                        bunbo = GetBunshi(UserContext, ZeimokuKbn.HojinWarigakuShityo)
                                        Meisai.Rows(I)("HojinRaikiyoteiNofu") = Math.RoundDown(Math.Divide(SashihikiHojinZeiwariGaku * bunbo, NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10), -2)
                                    End If
                                    ' A ratio above 1 can make the amount negative, so the
                                    ' forecast is floored at 0.
                                    If NDec(Meisai.Rows(I)("HojinRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0
                                Else
                                    ' When kazei_taisho_gaito is False, the municipal Hojin
                                    ' forecast is 0.
                                    Meisai.Rows(I)("HojinRaikiyoteiNofu") = 0D
                                End If
                            End If

                            ' The municipal Kinto annual figure is KintoTsukiwariGaku, and its
                            ' interim is KintoKakuteiToukiHojinZeiwariGaku.
                            Meisai.Rows(I)("KintoNofuGaku") = NDec(.Item("KintoTsukiwariGaku"))
                            Meisai.Rows(I)("KintoChukanNofu") = NDec(.Item("KintoKakuteiToukiHojinZeiwariGaku"))

                            ' The Kinto filing amount KintoNofuHojinZeiwariGaku is split by sign
                            ' in the same way.
                            If NDec(.Item("KintoNofuHojinZeiwariGaku")) < 0 Then
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = NDec(.Item("KintoNofuHojinZeiwariGaku"))
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = 0D
                            Else
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = 0D
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = NDec(.Item("KintoNofuHojinZeiwariGaku"))
                            End If

                            If NBool(Meisai.Rows(I)("KintoRaikiyoteiNofuKbn")) = False Then
                                If kazei_taisho_gaito Then
                                    ' The view is rebuilt for each detail row, so a filter from an
                                    ' earlier row does not carry over.
                                    objView = New DataView(ds.Tables("M_HtsC20JigyoshoMeisai"))
                                    Dim g3 As Decimal
                                    Dim isall As Boolean
                                    g3 = 0
                                    isall = False
                                    ' The filter keeps offices of the current JimushoID and
                                    ' NaibuID whose ShikuchosonCode equals this detail row's
                                    ' ShichosonCode.
                                    objView.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID _
                                                        & " AND ShikuchosonCode = '" & NStr(Meisai.Rows(I)("ShichosonCode")) & "'"
                                    ' Rows with Tsuki 0 are skipped. Any row whose Tsuki is
                                    ' neither 0 nor 12 ends the scan with isall False, so row
                                    ' order does not change the outcome. isall is True only when
                                    ' some row has 12 and no row has another non-zero value.
                                    ' Example: two rows of 12 with 50,000 and 60,000 give 110,000
                                    ' times 6 over 12, which is 55,000 before RoundDown.
                                    For Each findView In objView
                                        ' Each office with Tsuki 12 adds its KintowariGaku into g3
                                        ' and sets isall.
                                        If NInt(findView("Tsuki")) = 12 Then
                                            isall = True
                                            g3 = g3 + NDec(findView("KintowariGaku"))
                                        ElseIf NInt(findView("Tsuki")) <> 0 Then
                                            isall = False
                                            Exit For
                                        End If
                                    Next
                                    ' With no offices, or only offices with Tsuki 0, isall stays
                                    ' False and the KintoGaku branch is taken.
                                    If isall Then
                                        Meisai.Rows(I)("KintoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(g3 * 6, 12, 10), -2)
                                    Else
                                        ' Otherwise the municipality's own KintoGaku is halved.
                                        ' Example: 90,000 gives 45,000 before RoundDown.
                                        Meisai.Rows(I)("KintoRaikiyoteiNofu") = Math.RoundDown(Math.Divide(NDec(.Item("KintoGaku")) * 6, 12, 10), -2)
                                    End If

                                    ' Floors a negative municipal Kinto forecast at 0.
                                    If NDec(Meisai.Rows(I)("KintoRaikiyoteiNofu")) < 0 Then Meisai.Rows(I)("KintoRaikiyoteiNofu") = 0
                                Else
                                    ' When kazei_taisho_gaito is False, the municipal Kinto
                                    ' forecast is 0.
                                    Meisai.Rows(I)("KintoRaikiyoteiNofu") = 0D
                                End If
                            End If

                            ' ShichosonNenzei equals HojinNofuGaku plus KintoNofuGaku as set
                            ' above. Example: 290,000 plus 60,000 is 350,000.
                            Meisai.Rows(I)("ShichosonNenzei") = (NDec(.Item("SashihikiHojinZeiwariGaku")) - NDec(.Item("SozeiJoyakuHojinKojoGaku"))) + NDec(.Item("KintoTsukiwariGaku"))
                            Meisai.Rows(I)("ShichosonChukanNofu") = NDec(.Item("KakuteiToukiHojinZeiwariGaku")) + NDec(.Item("KintoKakuteiToukiHojinZeiwariGaku"))
                            ' The Up and Down sums keep their signs. Example: Hojin Up -20,000
                            ' plus Kinto Up 0 is -20,000.
                            Meisai.Rows(I)("ShichosonShinkokuNofuUp") = NDec(Meisai.Rows(I)("HojinShinkokuNofuUp")) + NDec(Meisai.Rows(I)("KintoShinkokuNofuUp"))
                            Meisai.Rows(I)("ShichosonShinkokuNofuDown") = NDec(Meisai.Rows(I)("HojinShinkokuNofuDown")) + NDec(Meisai.Rows(I)("KintoShinkokuNofuDown"))
                            ' The municipal estimate comes from NofuShichosonMikomiZei and is not
                            ' split.
                            Meisai.Rows(I)("ShichosonMikomiNofu") = NDec(.Item("NofuShichosonMikomiZei"))
                            Dim g7 As Decimal
                            ' g7 and g5 hold the same value. g7 decides the Up side and g5 the
                            ' Down floor. Example: Down 30,000 and estimate 50,000 give -20,000,
                            ' which is added to Up, and Down becomes 0.
                            g7 = NDec(Meisai.Rows(I)("ShichosonShinkokuNofuDown")) - NDec(Meisai.Rows(I)("ShichosonMikomiNofu"))
                            If g7 < 0 Then
                                Meisai.Rows(I)("ShichosonSashihikiNofuUp") = NDec(Meisai.Rows(I)("ShichosonShinkokuNofuUp")) + g7
                            Else
                                Meisai.Rows(I)("ShichosonSashihikiNofuUp") = NDec(Meisai.Rows(I)("ShichosonShinkokuNofuUp"))
                            End If
                            Dim g5 As Decimal
                            g5 = NDec(Meisai.Rows(I)("ShichosonShinkokuNofuDown")) - NDec(Meisai.Rows(I)("ShichosonMikomiNofu"))
                            If g5 < 0 Then
                                Meisai.Rows(I)("ShichosonSashihikiNofuDown") = 0
                            Else
                                Meisai.Rows(I)("ShichosonSashihikiNofuDown") = g5
                            End If
                            ' The municipal forecast sums the stored Hojin and Kinto forecasts,
                            ' whether kept or computed in this call.
                            Meisai.Rows(I)("ShichosonRaikiyoteiNofu") = NDec(Meisai.Rows(I)("HojinRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("KintoRaikiyoteiNofu"))

                            Dim nofuGokei1 As Decimal
                            ' Example: Up -20,000 and Down 50,000 give 30,000. With netting, Up
                            ' becomes 0 and Down 30,000.
                            nofuGokei1 = NDec(Meisai.Rows(I)("ShichosonShinkokuNofuUp")) + NDec(Meisai.Rows(I)("ShichosonShinkokuNofuDown"))
                            ' With SozeiKokaJuminzeiSosaiKbn set, Up and Down are netted into one
                            ' signed figure, placed by its sign. nofuGokei1 holds the sum taken
                            ' before the columns are overwritten.
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If nofuGokei1 < 0 Then
                                    Meisai.Rows(I)("ShichosonShinkokuNofuUp") = nofuGokei1
                                Else
                                    Meisai.Rows(I)("ShichosonShinkokuNofuUp") = 0
                                End If
                            End If

                            ' Both netting blocks read nofuGokei1 rather than the columns, so
                            ' their order does not matter.
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If nofuGokei1 < 0 Then
                                    Meisai.Rows(I)("ShichosonShinkokuNofuDown") = 0
                                Else
                                    Meisai.Rows(I)("ShichosonShinkokuNofuDown") = nofuGokei1
                                End If
                            End If

                            Dim g7_2 As Decimal
                            ' With the flag set, the balance columns written above are replaced by
                            ' the netted amount minus the estimate, split by sign.
                            g7_2 = nofuGokei1 - NDec(Meisai.Rows(I)("ShichosonMikomiNofu"))
                            ' Example: a net of 30,000 less an estimate of 50,000 is -20,000, so
                            ' Up becomes -20,000 and Down 0.
                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If g7_2 < 0 Then
                                    Meisai.Rows(I)("ShichosonSashihikiNofuUp") = g7_2
                                Else
                                    Meisai.Rows(I)("ShichosonSashihikiNofuUp") = 0
                                End If
                            End If

                            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
                                If g7_2 < 0 Then
                                    Meisai.Rows(I)("ShichosonSashihikiNofuDown") = 0
                                Else
                                    Meisai.Rows(I)("ShichosonSashihikiNofuDown") = g7_2
                                End If
                            End If

                            ' The totals are added before the column moves below, so they keep the
                            ' sign split.
                            Row("GokeiNenzei") = NDec(Row("GokeiNenzei")) + NDec(Meisai.Rows(I)("ShichosonNenzei"))
                            Row("GokeiTyukanNofu") = NDec(Row("GokeiTyukanNofu")) + NDec(Meisai.Rows(I)("ShichosonChukanNofu"))
                            Row("GokeiShinkokuNofuUp") = NDec(Row("GokeiShinkokuNofuUp")) + NDec(Meisai.Rows(I)("ShichosonShinkokuNofuUp"))
                            Row("GokeiShinkokuNofuDown") = NDec(Row("GokeiShinkokuNofuDown")) + NDec(Meisai.Rows(I)("ShichosonShinkokuNofuDown"))
                            ' The estimate total is a plain sum of the unsplit estimates.
                            Row("GokeiMikomiNofu") = NDec(Row("GokeiMikomiNofu")) + NDec(Meisai.Rows(I)("ShichosonMikomiNofu"))
                            Row("GokeiSashihikiNofuUp") = NDec(Row("GokeiSashihikiNofuUp")) + NDec(Meisai.Rows(I)("ShichosonSashihikiNofuUp"))
                            Row("GokeiSashihikiNofuDown") = NDec(Row("GokeiSashihikiNofuDown")) + NDec(Meisai.Rows(I)("ShichosonSashihikiNofuDown"))
                            Row("GokeiRaikiyoteiNofu") = NDec(Row("GokeiRaikiyoteiNofu")) + NDec(Meisai.Rows(I)("ShichosonRaikiyoteiNofu"))
                            ' Here the Hojin column moves the other way: a negative filing amount
                            ' goes from Up into Down and Up becomes 0. The Kinto column below
                            ' moves a positive Down into Up. Both run after the totals, so the
                            ' totals still use the split as computed.
                            If NDec(Meisai.Rows(I)("HojinShinkokuNofuUp")) < 0 Then
                                Meisai.Rows(I)("HojinShinkokuNofuDown") = NDec(Meisai.Rows(I)("HojinShinkokuNofuUp"))
                                Meisai.Rows(I)("HojinShinkokuNofuUp") = 0
                            End If

                            ' The Kinto move mirrors the prefecture lists: a positive Down goes
                            ' into Up and Down becomes 0.
                            If NDec(Meisai.Rows(I)("KintoShinkokuNofuDown")) > 0 Then
                                Meisai.Rows(I)("KintoShinkokuNofuUp") = NDec(Meisai.Rows(I)("KintoShinkokuNofuDown"))
                                Meisai.Rows(I)("KintoShinkokuNofuDown") = 0
                            End If
                        End With
                    End If
                Next
            End If

            ' The DataSet returned is the one passed in, changed in place.
            Return ds

        End Function

        ''' <summary>
        ''' Returns the forecast Hojin amount that the list methods compare with 100,000. Only
        ''' HojinKbn 0 or 4 can give a non-zero result; every other value returns 0.
        ''' </summary>
        Public Function HojinzeiRaikiYoteiCalc(ByVal UserContext As UserContextData, _
                                               ByVal ds As DataSet) As Decimal

            ' Value is set on both inner branches before it is returned.
            Dim Value As Decimal

            ' HojinKbn is compared here as a number, while HasKingakuClear compares it as the text
            ' "0" or "4".
            If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = 0 OrElse NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = 4 Then
                ' For ShinkokuKbn other than 1, the amount is (SashihikiShotokuZei -
                ' KazeiTochiRiekiZei - HojinZeiTotalSoto) from the first M_HtsB01 row, over
                ' JigyoNendoTsukiRoundUp, times 6. Example: 3,000,000 - 0 - 600,000 = 2,400,000;
                ' over 12 is 200,000; times 6 is 1,200,000 before RoundDown at -2 digits. With
                ' ShinkokuKbn 1, the stored RaikiyoteiNofu of the first M_HtsNoufuListMeisai row
                ' is used instead.
                If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) <> 1 Then
                    Dim Wari As Decimal
                    ' Example: SashihikiShotokuZei 3,000,000 less KazeiTochiRiekiZei 100,000 less
                    ' HojinZeiTotalSoto 500,000 gives 2,400,000. The first M_HtsB01 row must exist
                    ' on this path.
                    Wari = NDec(ds.Tables("M_HtsB01").Rows(0)("SashihikiShotokuZei")) - NDec(ds.Tables("M_HtsB01").Rows(0)("KazeiTochiRiekiZei"))
                    Wari = Wari - NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotalSoto"))
                    Dim Millions As Decimal
                    ' JigyoNendoTsukiRoundUp is the divisor here too, and 10 is passed as
                    ' Math.Divide's third argument.
                    Millions = Math.Divide(Wari, NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10)
                    ' The multiplication by 6 comes after the division, and RoundDown at -2 digits
                    ' is applied to the product.
                    Value = Math.RoundDown(Millions * 6, -2)
                Else
                    ' On this path the first M_HtsNoufuListMeisai row must exist, and its stored
                    ' value is returned without rounding.
                    Value = NDec(ds.Tables("M_HtsNoufuListMeisai").Rows(0)("RaikiyoteiNofu"))
                End If
                Return Value
            Else
                Return 0
            End If

        End Function

        ''' <summary>
        ''' Returns True for any HojinKbn other than "0" and "4". For those two, it returns True
        ''' when ShinkokuKbn is "2" or the stored RaikiyoteiNofu is 100,000 or less. It reads the
        ''' stored value, while the list methods compute it again through HojinzeiRaikiYoteiCalc.
        ''' </summary>
        Public Function HasKingakuClear(ByVal UserContext As UserContextData, _
                                        ByVal ds As DataSet) As Boolean

            ' HojinKbn is compared as text here. Because of OrElse, RaikiyoteiNofu is read only
            ' when ShinkokuKbn is not "2", so M_HtsNoufuListMeisai may be empty in that case.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" OrElse _
            NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then

                ' ＠ア　法人区分：0個人の場合

                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" OrElse _
                NDec(ds.Tables("M_HtsNoufuListMeisai").Rows(0)("RaikiyoteiNofu")) <= 100000 Then

                    ' ＠イ　申告区分：2　非課税　の場合
                    Return True
                    ' ＠ウ　来期納付額が10万円以下の場合
                Else
                    ' Reached only when ShinkokuKbn is not "2" and the stored amount is above
                    ' 100,000. Example: a stored 150,000 returns False.
                    Return False
                End If
            Else
                ' Any other HojinKbn returns True without reading ShinkokuKbn or
                ' M_HtsNoufuListMeisai.
                Return True
            End If
        End Function

        'Ver.164 2020/05/19 分割見込み納付額(現年度)有無
        Public Function HasBunkatsu(ByVal UserContext As UserContextData, ByVal ds As DataSet) As Boolean

            ' Only "0" returns False; every other value returns True.
            If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn")) = "0" Then
                ' 市町村分割区分＝0（分割利用なし)
                Return False
            Else
                ' 市町村分割区分＝0以外（分割利用あり)
                Return True
            End If

        End Function

        ''' <summary>
        ''' Returns the multiplier for a forecast. When IsKeikasochi holds, kbn 1, 2, 3 and 10 map
        ''' to the values below. Any other kbn, or a business year outside that range, gets 6. This
        ''' class passes only 10.
        ''' </summary>
        Private Function GetBunshi(userContext As UserContextData, kbn As Integer) As Decimal

            ' IsKeikasochi reads only the business-year dates, so within one call its result is
            ' the same for every kbn.
            If IsKeikasochi(userContext) Then
                ' A kbn without a matching Case leaves the Select and falls through to the
                ' default.
                Select Case kbn
                    Case ZeimokuKbn.Jigyozei
                        ' Each value here is returned in place of the default 6.
                        Return 6.3D
                    Case ZeimokuKbn.ChihoHojin
                        Return 2.3D
                    Case ZeimokuKbn.HojinWarigaku
                        Return 1.9D
                    Case ZeimokuKbn.HojinWarigakuShityo
                        Return 3.7D
                End Select
            End If

            ' Reached when IsKeikasochi is False or kbn matches none of the four keys.
            Return 6

        End Function

        ''' <summary>
        ''' True when the business year in userContext.Komonsaki starts before the first fixed date
        ''' and ends inside the fixed closing window. The start test is strict and both end tests
        ''' are inclusive. Nothing in ds is read.
        ''' </summary>
        Private Function IsKeikasochi(userContext As UserContextData) As Boolean

            ' FromJigyoNendo must be strictly before the first fixed date, and ToJigyoNendo must
            ' lie between the two later fixed dates with both ends included. DateValue turns each
            ' literal into a Date at midnight.
            If userContext.Komonsaki.FromJigyoNendo < DateValue("2019/10/1") _
                AndAlso DateValue("2019/9/30") <= userContext.Komonsaki.ToJigyoNendo _
                AndAlso userContext.Komonsaki.ToJigyoNendo <= DateValue("2020/9/29") Then

                Return True

            End If

            Return False

        End Function

    End Class

End Namespace
