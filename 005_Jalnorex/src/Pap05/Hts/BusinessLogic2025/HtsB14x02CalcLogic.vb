' Performs the automatic calculation of form B14_4-2 on row 0 of M_HtsB14x02. It draws on the
' detail rows in M_HtsB14x02Meisai, on M_HtsBasicInfo, and on the M_HtsB04 and M_HtsB05x01 tables,
' and writes every result back into the same DataSet. Calc takes one of two paths chosen by
' HojinKbn and KoekiHojinIppanShadanKbn. The first path fills the Koeki* columns and zeroes the
' Other* columns, and the second does the reverse, so after a call only one side carries figures.
' Many steps read cells written a few lines earlier, so the order of assignments is their
' dependency order. A cell whose matching ...Kbn flag is True keeps its stored value, and later
' steps use that value as an input.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' The class declares no fields, so each call depends only on the DataSet and UserContext passed
''' in.
''' </summary>
<ClassVersion("11.4.0")>
Public Class HtsB14x02CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Delegates to Calc. The DataSet returned is the object passed in, updated in place.
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ds = Calc(UserContext, ds)
        Return ds
    End Function
    ''' <summary>
    ''' Delegates to Calc in the same way as CalcControl, so both entry points give identical
    ''' results.
    ''' </summary>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ds = Calc(UserContext, ds)
        Return ds
    End Function

    ''' <summary>
    ''' B14_4-2の自動計算処理を行う
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Both tables, and row 0 of M_HtsB14x02, must exist, because Rows(0) on an empty table
        ' throws. Meisai1 is the single result row that every later step reads from and writes to.
        Dim Meisai1 As DataRow = ds.Tables("M_HtsB14x02").Rows(0)
        Dim dtMeisai As DataTable = ds.Tables("M_HtsB14x02Meisai")

        ' The flag is False only for a fiscal year starting before 2012/04/01. On the second path
        ' it chooses between the older rates (5/100, 2.5/1000 and halving) and the newer ones
        ' (6.25/100, 3.75/1000, quartering or the 1.25 rate).
        Dim isHonpoMaterialThuongnien As Boolean = True
        If UserContext.Komonsaki.FromJigyoNendo < DateValue("2012/04/01") Then
            isHonpoMaterialThuongnien = False
        End If

        ' The three category totals are cleared before the detail loop adds into them. Each call
        ' therefore rebuilds them from the detail rows instead of adding onto the previous result,
        ' and a category with no detail rows keeps DBNull.
        Meisai1("ShiteiKifuTotal") = DBNull.Value
        Meisai1("TokuteiKifuTotal") = DBNull.Value
        Meisai1("SonotaKifuTotal") = DBNull.Value
        'Ｂ１４－４－２（１）承認ありの場合
        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1" AndAlso _
           NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = False Then
            ' KoekiShotokuKariTotal is refreshed from the B04 total only when its flag is False.
            ' Otherwise the stored amount is kept and used below.
            If NBool(Meisai1("KoekiShotokuKariTotalKbn")) = False Then '直接入力でない場合
                Meisai1("KoekiShotokuKariTotal") = NDec(ds.Tables("M_HtsB04").Rows(0)("KariTotal2Sogaku")) 'B14_04
            End If

            Dim shiteiKifuGaku As ArrayList = New ArrayList
            Dim tokuteiKifuGaku As ArrayList = New ArrayList
            Dim sonotaKifuGaku As ArrayList = New ArrayList

            ' Each detail row falls into exactly one category by MeisaiKbn: "0", "1", or anything
            ' else, blank included. Every KifuGaku therefore lands in one total and one list, in
            ' row order.
            For i As Integer = 0 To dtMeisai.Rows.Count - 1
                Select Case NStr(dtMeisai.Rows(i)("MeisaiKbn"))
                    Case "0"
                        ' 指定寄附金額
                        Meisai1("ShiteiKifuTotal") = NDec(Meisai1("ShiteiKifuTotal")) + NDec(dtMeisai.Rows(i)("KifuGaku"))
                        shiteiKifuGaku.Add(NDec(dtMeisai.Rows(i)("KifuGaku")))
                    Case "1"
                        ' 特定寄附金額
                        Meisai1("TokuteiKifuTotal") = NDec(Meisai1("TokuteiKifuTotal")) + NDec(dtMeisai.Rows(i)("KifuGaku"))
                        tokuteiKifuGaku.Add(NDec(dtMeisai.Rows(i)("KifuGaku")))
                    Case Else
                        ' その他寄附金額
                        Meisai1("SonotaKifuTotal") = NDec(Meisai1("SonotaKifuTotal")) + NDec(dtMeisai.Rows(i)("KifuGaku"))
                        sonotaKifuGaku.Add(NDec(dtMeisai.Rows(i)("KifuGaku")))
                End Select
            Next

            ' A subtotal exists only when a category has four or more rows, and it sums the third
            ' row onward. Amounts 10, 20, 30 and 40 give 30 + 40 = 70, while three rows leave
            ' DBNull.
            If shiteiKifuGaku.Count >= 4 Then
                Dim shiteiKifuTotalSub As Decimal = 0
                For i As Integer = 2 To shiteiKifuGaku.Count - 1
                    shiteiKifuTotalSub = shiteiKifuTotalSub + NDec(shiteiKifuGaku(i))
                Next
                Meisai1("ShiteiKifuSubTotal") = shiteiKifuTotalSub
            Else
                Meisai1("ShiteiKifuSubTotal") = DBNull.Value
            End If

            ' Same rule for the MeisaiKbn "1" rows. The local name shiteiKifuTotalSub is reused,
            ' but it is scoped to this block.
            If tokuteiKifuGaku.Count >= 4 Then
                Dim shiteiKifuTotalSub As Decimal = 0
                For i As Integer = 2 To tokuteiKifuGaku.Count - 1
                    shiteiKifuTotalSub = shiteiKifuTotalSub + NDec(tokuteiKifuGaku(i))
                Next
                Meisai1("TokuteiKifuSubTotal") = shiteiKifuTotalSub
            Else
                Meisai1("TokuteiKifuSubTotal") = DBNull.Value
            End If

            ' Same rule for rows whose MeisaiKbn is neither "0" nor "1".
            If sonotaKifuGaku.Count >= 4 Then
                Dim shiteiKifuTotalSub As Decimal = 0
                For i As Integer = 2 To sonotaKifuGaku.Count - 1
                    shiteiKifuTotalSub = shiteiKifuTotalSub + NDec(sonotaKifuGaku(i))
                Next
                Meisai1("SonotaKifuSubTotal") = shiteiKifuTotalSub
            Else
                Meisai1("SonotaKifuSubTotal") = DBNull.Value
            End If

            ' KoekiKifuGakuTotal sums three stored inputs that this method never computes.
            ' KoekiShishutsumaeShotokuGaku then adds the B04-based total and is clamped at zero,
            ' so a loss larger than that sum yields 0.
            Meisai1("KoekiKifuGakuTotal") = NDec(Meisai1("KoekiRishiKuriireGaku")) + NDec(Meisai1("KoekiMinashiKifuGaku")) + NDec(Meisai1("KoekiOtherKifuGaku")) 'B14_10
            Meisai1("KoekiShishutsumaeShotokuGaku") = NDec(Meisai1("KoekiKifuGakuTotal")) + NDec(Meisai1("KoekiShotokuKariTotal")) 'B14_13
            If NDec(Meisai1("KoekiShishutsumaeShotokuGaku")) < 0 Then '0より小さい場合は0とする
                Meisai1("KoekiShishutsumaeShotokuGaku") = 0
            End If

            ' The percent amount is computed only when its Kbn flag is False, at 50% when
            ' KoekiShishutsumaeShotokuPercentKbn is True and at 20% otherwise. When the Kbn flag
            ' is True, the stored percent amount stays and feeds the limit below.
            If NBool(Meisai1("KoekiShishutsumaeShotokuPercentGakuKbn")) = False Then
                If NBool(Meisai1("KoekiShishutsumaeShotokuPercentKbn")) Then
                    Dim percentGaku As Decimal = (NDec(Meisai1("KoekiShishutsumaeShotokuGaku")) * 50) / 100
                    ' When HojinKbn is "1" and KoekiHojinKoekiShadanKbn is True, the truncated 50%
                    ' amount is used as is. Otherwise the larger of that amount and a floor scaled
                    ' by JigyoNendoTsukiRoundDown is used.
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1" AndAlso _
                        NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = True Then '' 特例計算
                        Meisai1("KoekiShishutsumaeShotokuPercentGaku") = Math.RoundDown(percentGaku, 0)
                    Else
                        ' The floor is RoundDown(166666.666... × JigyoNendoTsukiRoundDown), which
                        ' is 2,000,000 when that value is 12. A base of 3,000,000 gives 1,500,000,
                        ' below the floor, so 2,000,000 is stored. A base of 5,000,000 gives
                        ' 2,500,000, which is kept.
                        If percentGaku < Math.RoundDown(166666.66666666666666666666667D * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundDown")), 0) Then
                            Meisai1("KoekiShishutsumaeShotokuPercentGaku") = Math.RoundDown(166666.66666666666666666666667D * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundDown")), 0)
                        Else
                            '' 普通計算
                            Meisai1("KoekiShishutsumaeShotokuPercentGaku") = Math.RoundDown(percentGaku, 0)
                        End If
                    End If

                Else
                    If NBool(Meisai1("KoekiShishutsumaeShotokuPercentKbn")) = False Then
                        ' The 20% amount is truncated: a base of 1,000,001 gives 200,000.2, stored
                        ' as 200,000.
                        Dim percentGaku As Decimal = (NDec(Meisai1("KoekiShishutsumaeShotokuGaku")) * 20) / 100
                        Meisai1("KoekiShishutsumaeShotokuPercentGaku") = Math.RoundDown(percentGaku, 0)
                    End If
                End If
            End If
            ' B14-18
            If NBool(Meisai1("KoekiSonkinSannyuLimitGakuKbn")) = False Then
                ' Ｂ１４－３ - 「Ｂ17_9」 - 「Ｂ17_13」 > 0 
                ' )ANDＢ１４－５ – （期間算出（Ｂ１４－４－１　Ｂ１４－４－２）[月數]） > 0) の場合
                If NDec(Meisai1("KoekiSpecialGendoGaku")) <> 0 Then
                    'IFＢ１４－６ < Ｂ１４－３ - 「Ｂ17_9」 - 「Ｂ17_13」
                    If NDec(Meisai1("KoekiShishutsumaeShotokuPercentGaku")) < NDec(Meisai1("KoekiSpecialGendoGaku")) Then
                        'Ｂ１４－18　=　Ｂ１４－３ - 「Ｂ17_9」 - 「Ｂ17_13」
                        Meisai1("KoekiSonkinSannyuLimitGaku") = NDec(Meisai1("KoekiSpecialGendoGaku"))
                    Else
                        'Ｂ１４－18　=　Ｂ１４－６
                        Meisai1("KoekiSonkinSannyuLimitGaku") = NDec(Meisai1("KoekiShishutsumaeShotokuPercentGaku"))
                    End If
                Else
                    'IF Ｂ１４－６ < Ｂ１４－７ 
                    If NDec(Meisai1("KoekiShishutsumaeShotokuPercentGaku")) < NDec(Meisai1("KoekiYushiGaku")) Then
                        'Ｂ１４－18　=　Ｂ１４－７
                        Meisai1("KoekiSonkinSannyuLimitGaku") = NDec(Meisai1("KoekiYushiGaku"))
                    Else
                        'Ｂ１４－18　=　Ｂ１４－６
                        Meisai1("KoekiSonkinSannyuLimitGaku") = NDec(Meisai1("KoekiShishutsumaeShotokuPercentGaku"))
                    End If
                End If
            End If

            ' The category "0" total is the designated amount deducted in the next steps.
            Meisai1("KoekiShiteiKifuGaku2") = NDec(Meisai1("ShiteiKifuTotal"))  'B14_20
            ' KoekiKokugaiKifuGaku is a stored input. The difference is clamped at 0 below, so an
            ' excluded amount larger than the total yields 0.
            Meisai1("KoekiKokugaiIgaiKifuGaku") = NDec(Meisai1("KoekiKifuGakuTotal")) - NDec(Meisai1("KoekiKokugaiKifuGaku")) 'B14_20
            If NDec(Meisai1("KoekiKokugaiIgaiKifuGaku")) < 0 Then
                Meisai1("KoekiKokugaiIgaiKifuGaku") = 0
            End If

            ' KoekiSonkinSannyuLimitGaku was set just above, unless its flag was True, as the
            ' larger of the percent amount and KoekiSpecialGendoGaku, or KoekiYushiGaku when the
            ' special amount is 0. With percent 2,000,000, special 0 and Yushi 2,500,000 the limit
            ' is 2,500,000, and 4,000,000 − 2,500,000 − 300,000 gives 1,200,000 here.
            Meisai1("KoekiSonkinFusannyuGaku") = NDec(Meisai1("KoekiKokugaiIgaiKifuGaku")) - NDec(Meisai1("KoekiSonkinSannyuLimitGaku")) - NDec(Meisai1("KoekiShiteiKifuGaku2"))  'B14_20
            If NDec(Meisai1("KoekiSonkinFusannyuGaku")) < 0 Then
                Meisai1("KoekiSonkinFusannyuGaku") = 0
            End If

            Meisai1("KoekiSonkinFusannyuKokugaiKifuGaku") = NDec(Meisai1("KoekiKokugaiKifuGaku")) 'B14_20
            ' The total adds back KoekiKokugaiKifuGaku, which the subtraction above had removed.
            Meisai1("KoekiSonkinFusannyuSashihikiTotal") = NDec(Meisai1("KoekiSonkinFusannyuGaku")) + NDec(Meisai1("KoekiSonkinFusannyuKokugaiKifuGaku")) 'B14_20

            ' The Left/Right print flags follow the 50%/20% choice made above, so the printed form
            ' matches the rate that was used.
            If NBool(Meisai1("KoekiShishutsumaeShotokuPercentKbn")) = False Then
                Meisai1("KoekiPrintDelLineKbnLeft") = 0
                Meisai1("KoekiPrintDelLineKbnRight") = 1
            ElseIf NBool(Meisai1("KoekiShishutsumaeShotokuPercentKbn")) Then
                Meisai1("KoekiPrintDelLineKbnLeft") = 1
                Meisai1("KoekiPrintDelLineKbnRight") = 0
            Else
                Meisai1("KoekiPrintDelLineKbnLeft") = 1
                Meisai1("KoekiPrintDelLineKbnRight") = 1
            End If

            ' Every Other* column is zeroed here, including the stored inputs OtherOtherKifuGaku,
            ' OtherRenketsuHojinKifuGaku and OtherKokugaiKifuGaku. Figures from an earlier run on
            ' the second path therefore do not remain in the row.
            Meisai1("OtherShishutsumaeShotokuPercentGakuDelLineKbn1") = False
            Meisai1("OtherShishutsumaeShotokuPercentGakuDelLineKbn2") = False
            Meisai1("OtherShiteiKifuGaku1") = 0D
            Meisai1("OtherTokuteiHojinKifuGaku") = 0D
            Meisai1("OtherOtherKifuGaku") = 0D
            Meisai1("OtherKifuGakuSubTotal") = 0D
            Meisai1("OtherRenketsuHojinKifuGaku") = 0D
            Meisai1("OtherKifuGakuTotal") = 0D
            Meisai1("OtherShotokuKariTotal") = 0D
            Meisai1("OtherShishutsumaeShotokuGaku") = 0D
            Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi") = 0D
            Meisai1("OtherShishutsumaeShotokuPercentGaku") = 0D
            Meisai1("OtherShihonGaku") = 0D
            Meisai1("OtherShihonTukiAmbunGaku") = 0D
            Meisai1("OtherShihonTukiAmbunGakuSub") = 0D
            Meisai1("OtherSonkinSannyuLimitGaku") = 0D
            Meisai1("OtherShishutsumaeShotokuGakuSub") = 0D
            Meisai1("OtherShihonTsukiAmbunGakuSub1") = 0D
            Meisai1("OtherSpecialSonkinSannyuGaku") = 0D
            Meisai1("OtherSonkinSannyuGaku") = 0D
            Meisai1("OtherShiteiKifuGaku2") = 0D
            Meisai1("OtherKokugaiKifuGaku") = 0D
            Meisai1("OtherKokugaiIgaiKifuGaku") = 0D
            Meisai1("OtherSonkinFusannyuGaku") = 0D
            Meisai1("OtherSonkinFusannyuKokugaiKifuGaku") = 0D
            Meisai1("OtherSonkinFusannyuRenketsuHojinKifuGaku") = 0D
            Meisai1("OtherSonkinFusannyuSashihikiTotal") = 0D
            ' Returning here keeps the second path from running for this case.
            Return ds
        End If

        '↓以降はB14_4-2（１）未承認、B14_4-2（2）適用の場合
        If NBool(Meisai1("OtherShotokuKariTotalKbn")) = False Then '直接入力でない場合
            ' OtherShotokuKariTotal is refreshed from the B04 total only when its flag is False.
            ' Otherwise the stored amount is kept.
            Meisai1("OtherShotokuKariTotal") = NDec(ds.Tables("M_HtsB04").Rows(0)("KariTotal2Sogaku")) 'B14_25
        End If
        'Ｂ１４－１４承認しない場合
        Dim shiteiKifuGaku2 As ArrayList = New ArrayList
        Dim tokuteiKifuGaku2 As ArrayList = New ArrayList
        Dim sonotaKifuGaku2 As ArrayList = New ArrayList

        ' Same categorisation as the first path. The totals were already cleared at the top of
        ' Calc.
        For i As Integer = 0 To dtMeisai.Rows.Count - 1
            Select Case NStr(dtMeisai.Rows(i)("MeisaiKbn"))
                Case "0"
                    ' 指定寄附金額
                    Meisai1("ShiteiKifuTotal") = NDec(Meisai1("ShiteiKifuTotal")) + NDec(dtMeisai.Rows(i)("KifuGaku"))
                    shiteiKifuGaku2.Add(NDec(dtMeisai.Rows(i)("KifuGaku")))
                Case "1"
                    ' 特定寄附金額
                    Meisai1("TokuteiKifuTotal") = NDec(Meisai1("TokuteiKifuTotal")) + NDec(dtMeisai.Rows(i)("KifuGaku"))
                    tokuteiKifuGaku2.Add(NDec(dtMeisai.Rows(i)("KifuGaku")))
                Case Else
                    ' その他寄附金額
                    Meisai1("SonotaKifuTotal") = NDec(Meisai1("SonotaKifuTotal")) + NDec(dtMeisai.Rows(i)("KifuGaku"))
                    sonotaKifuGaku2.Add(NDec(dtMeisai.Rows(i)("KifuGaku")))
            End Select
        Next

        ' Same four-or-more subtotal rule as the first path.
        If shiteiKifuGaku2.Count >= 4 Then
            Dim shiteiKifuTotalSub As Decimal = 0
            For i As Integer = 2 To shiteiKifuGaku2.Count - 1
                shiteiKifuTotalSub = shiteiKifuTotalSub + NDec(shiteiKifuGaku2(i))
            Next
            Meisai1("ShiteiKifuSubTotal") = shiteiKifuTotalSub
        Else
            Meisai1("ShiteiKifuSubTotal") = DBNull.Value
        End If

        If tokuteiKifuGaku2.Count >= 4 Then
            Dim shiteiKifuTotalSub As Decimal = 0
            For i As Integer = 2 To tokuteiKifuGaku2.Count - 1
                shiteiKifuTotalSub = shiteiKifuTotalSub + NDec(tokuteiKifuGaku2(i))
            Next
            Meisai1("TokuteiKifuSubTotal") = shiteiKifuTotalSub
        Else
            Meisai1("TokuteiKifuSubTotal") = DBNull.Value
        End If

        If sonotaKifuGaku2.Count >= 4 Then
            Dim shiteiKifuTotalSub As Decimal = 0
            For i As Integer = 2 To sonotaKifuGaku2.Count - 1
                shiteiKifuTotalSub = shiteiKifuTotalSub + NDec(sonotaKifuGaku2(i))
            Next
            Meisai1("SonotaKifuSubTotal") = shiteiKifuTotalSub
        Else
            Meisai1("SonotaKifuSubTotal") = DBNull.Value
        End If

        ' The category "0" and "1" totals feed the Other figures. OtherOtherKifuGaku and
        ' OtherRenketsuHojinKifuGaku are stored inputs, and the total for the remaining category
        ' is not used on this path.
        Meisai1("OtherShiteiKifuGaku1") = NDec(Meisai1("ShiteiKifuTotal"))  'B14_27
        Meisai1("OtherTokuteiHojinKifuGaku") = NDec(Meisai1("TokuteiKifuTotal")) 'B14_28
        Meisai1("OtherKifuGakuSubTotal") = NDec(Meisai1("OtherShiteiKifuGaku1")) + NDec(Meisai1("OtherTokuteiHojinKifuGaku")) + NDec(Meisai1("OtherOtherKifuGaku")) 'B14_29
        Meisai1("OtherKifuGakuTotal") = NDec(Meisai1("OtherKifuGakuSubTotal")) + NDec(Meisai1("OtherRenketsuHojinKifuGaku"))  'B14_30
        ' Clamped at 0, like its Koeki counterpart.
        Meisai1("OtherShishutsumaeShotokuGaku") = NDec(Meisai1("OtherKifuGakuTotal")) + NDec(Meisai1("OtherShotokuKariTotal")) 'B14_34
        If NDec(Meisai1("OtherShishutsumaeShotokuGaku")) < 0 Then
            Meisai1("OtherShishutsumaeShotokuGaku") = 0
        End If

        ' The flag is True when HojinKbn is "1" and KoekiHojinIppanShadanKbn is True, whatever the
        ' B05x01 amounts are. Otherwise it is False if any of the four B05x01 amounts is non-zero,
        ' and True only when all four are 0. It selects the 1.25 rate and the special-amount
        ' formula below.
        Dim isKoekiHojinShiteseiFukansanOrSekisuChigai As Boolean = False
        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1" AndAlso _
                NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = True Then
            isKoekiHojinShiteseiFukansanOrSekisuChigai = True
        ElseIf NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiSashihikiTsumitate")) <> 0 OrElse _
                NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveSashihikiTsumitate")) <> 0 OrElse _
                NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonSashihikiTsumitate1")) <> 0 OrElse _
                NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonSashihikiTsumitate2")) <> 0 Then
            isKoekiHojinShiteseiFukansanOrSekisuChigai = False
        Else
            '指定不還元金額算出金額用賦課金　の全てが”０”の場合は”１に置き換える”のフラグをセットする。
            isKoekiHojinShiteseiFukansanOrSekisuChigai = True
        End If

        ' The rate is derived only when its flag is False. Years before 2012/04/01 get 2.5, and
        ' later years get 1.25 when the flag above is True and 2.5 otherwise. A stored rate of any
        ' other value is kept as it is.
        If NBool(Meisai1("OtherShishutsumaeShotokuPercentGakuBunshiKbn")) = False Then
            If isHonpoMaterialThuongnien = False Then
                Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi") = 2.5D
            Else
                If isKoekiHojinShiteseiFukansanOrSekisuChigai = False Then
                    Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi") = 2.5D
                Else
                    Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi") = 1.25D
                End If
            End If
        End If

        ' The two del-line flags track the rate: 1.25 sets only flag 1, 2.5 sets only flag 2, and
        ' any other stored rate sets neither.
        If NDec(Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi")) = 1.25D Then
            Meisai1("OtherShishutsumaeShotokuPercentGakuDelLineKbn1") = True
            Meisai1("OtherShishutsumaeShotokuPercentGakuDelLineKbn2") = False
        ElseIf NDec(Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi")) = 2.5D Then
            Meisai1("OtherShishutsumaeShotokuPercentGakuDelLineKbn1") = False
            Meisai1("OtherShishutsumaeShotokuPercentGakuDelLineKbn2") = True
        Else
            Meisai1("OtherShishutsumaeShotokuPercentGakuDelLineKbn1") = False
            Meisai1("OtherShishutsumaeShotokuPercentGakuDelLineKbn2") = False
        End If

        'INT(B14_34*B14_35/100)
        Meisai1("OtherShishutsumaeShotokuPercentGaku") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShishutsumaeShotokuGaku")) * NDec(Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi")), 100, 10), 0)
        ' The percent amount above is INT(base × rate / 100), for example 10,000,000 × 2.5 / 100 =
        ' 250,000. At rate 1.25 the capital base is 0. Otherwise it sums only the first two of the
        ' four B05x01 amounts and is clamped at 0.
        If NDec(Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi")) = 1.25D Then
            Meisai1("OtherShihonGaku") = 0D 'B14_36
        Else
            Meisai1("OtherShihonGaku") = NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiSashihikiTsumitate")) + NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveSashihikiTsumitate")) 'B14_36
        End If
        If NDec(Meisai1("OtherShihonGaku")) < 0 Then
            Meisai1("OtherShihonGaku") = 0
        End If

        'INT(B14_36*B17_02/12)
        Meisai1("OtherShihonTukiAmbunGaku") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShihonGaku")) * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundDown")), 12, 10), 0)
        'INT(B14_37*2.5/1000)
        Meisai1("OtherShihonTukiAmbunGakuSub") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShihonTukiAmbunGaku")) * 2.5D, 1000, 10), 0)

        ' The two lines above prorate the capital: 100,000,000 with JigyoNendoTsukiRoundDown 6
        ' gives 50,000,000, and 2.5/1000 of that is 125,000. The limit then halves percent plus
        ' that amount for pre-2012 years. It takes the percent amount alone at rate 1.25, and
        ' otherwise quarters the sum: (250,000 + 125,000) / 4 = 93,750.
        If isHonpoMaterialThuongnien = False Then
            Meisai1("OtherSonkinSannyuLimitGaku") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShishutsumaeShotokuPercentGaku")) + NDec(Meisai1("OtherShihonTukiAmbunGakuSub")), 2, 10), 0)
        Else
            If NDec(Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi")) = 1.25D Then
                ' Copies the cell value directly rather than through NDec.
                Meisai1("OtherSonkinSannyuLimitGaku") = Meisai1("OtherShishutsumaeShotokuPercentGaku")
            Else
                Meisai1("OtherSonkinSannyuLimitGaku") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShishutsumaeShotokuPercentGaku")) + NDec(Meisai1("OtherShihonTukiAmbunGakuSub")), 4, 10), 0)
            End If
        End If

        'IF　Ｂ１４－３２ = 0又は該当なし なら、Ｂ１４－40=0、　B14_41=0、　Ｂ１４－42 = 0
        If NDec(Meisai1("OtherTokuteiHojinKifuGaku")) <= 0 Then
            Meisai1("OtherShishutsumaeShotokuGakuSub") = 0D
            Meisai1("OtherShihonTsukiAmbunGakuSub1") = 0D
            Meisai1("OtherSpecialSonkinSannyuGaku") = 0D
        Else
            ' The rates depend on the year flag: 5/100 and 2.5/1000 before 2012/04/01, and
            ' 6.25/100 and 3.75/1000 afterwards. For example, a base of 10,000,000 gives 625,000,
            ' and a prorated capital of 50,000,000 gives 187,500.
            If isHonpoMaterialThuongnien = False Then
                Meisai1("OtherShishutsumaeShotokuGakuSub") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShishutsumaeShotokuGaku")) * 5, 100, 10), 0) 'B34*5/100
                Meisai1("OtherShihonTsukiAmbunGakuSub1") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShihonTukiAmbunGaku")) * 2.5D, 1000, 10), 0) 'B37*2.5/1000
            Else
                Meisai1("OtherShishutsumaeShotokuGakuSub") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShishutsumaeShotokuGaku")) * 6.25D, 100, 10), 0) 'B34*6.25/100
                'INT(B14_37*3.75/1000)
                Meisai1("OtherShihonTsukiAmbunGakuSub1") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShihonTukiAmbunGaku")) * 3.75D, 1000, 10), 0)
            End If
            ' Otherwise the two parts are averaged and truncated: (625,000 + 187,500) / 2 =
            ' 406,250.
            If isKoekiHojinShiteseiFukansanOrSekisuChigai = True Then
                ' isKoekiHojinShiteseiFukansanOrSekisuChigai = TRUEの場合、 Ｂ14_41 = Ｂ14_40
                Meisai1("OtherSpecialSonkinSannyuGaku") = Meisai1("OtherShishutsumaeShotokuGakuSub")
            Else
                Meisai1("OtherSpecialSonkinSannyuGaku") = Math.RoundDown(Math.Divide(NDec(Meisai1("OtherShishutsumaeShotokuGakuSub")) + NDec(Meisai1("OtherShihonTsukiAmbunGakuSub1")), 2, 10), 0)
            End If
        End If

        ' A Decimal copy of the special amount, equal in each branch to the value just stored in
        ' OtherSpecialSonkinSannyuGaku, used for the comparison below.
        Dim otherSpecialSonkinSannyuGaku As Decimal
        If NDec(Meisai1("OtherTokuteiHojinKifuGaku")) <= 0 Then
            otherSpecialSonkinSannyuGaku = 0
        Else
            If isKoekiHojinShiteseiFukansanOrSekisuChigai = True Then
                otherSpecialSonkinSannyuGaku = NDec(Meisai1("OtherShishutsumaeShotokuGakuSub"))
            Else
                otherSpecialSonkinSannyuGaku = NDec(Meisai1("OtherSpecialSonkinSannyuGaku"))
            End If
        End If

        ' Unless its flag is set, the deductible special amount is the smaller of the category "1"
        ' total and the special amount, or 0 when that total is not positive. For example, 300,000
        ' against 406,250 gives 300,000.
        If NBool(Meisai1("OtherSonkinSannyuGakuKbn")) = False Then
            If NDec(Meisai1("OtherTokuteiHojinKifuGaku")) <= 0 Then
                Meisai1("OtherSonkinSannyuGaku") = 0D
            ElseIf NDec(Meisai1("OtherTokuteiHojinKifuGaku")) < otherSpecialSonkinSannyuGaku Then
                Meisai1("OtherSonkinSannyuGaku") = NDec(Meisai1("OtherTokuteiHojinKifuGaku"))
            Else
                Meisai1("OtherSonkinSannyuGaku") = otherSpecialSonkinSannyuGaku
            End If
        End If

        Meisai1("OtherShiteiKifuGaku2") = NDec(Meisai1("OtherShiteiKifuGaku1"))  'B14_45
        ' Uses the subtotal without OtherRenketsuHojinKifuGaku and is not clamped here, so it can
        ' be negative. The clamp on the result below still keeps the nondeductible amount at 0 or
        ' more.
        Meisai1("OtherKokugaiIgaiKifuGaku") = NDec(Meisai1("OtherKifuGakuSubTotal")) - NDec(Meisai1("OtherKokugaiKifuGaku"))

        ' Computed only when its flag is False. At rate 1.25 the percent amount is subtracted, and
        ' otherwise the limit is. For example, 1,000,000 − 93,750 − 300,000 − 200,000 = 406,250.
        If NBool(Meisai1("OtherSonkinFusannyuGakuKbn")) = False Then
            If NDec(Meisai1("OtherShishutsumaeShotokuPercentGakuBunshi")) = 1.25D Then
                Meisai1("OtherSonkinFusannyuGaku") = NDec(Meisai1("OtherKokugaiIgaiKifuGaku")) _
                                                     - NDec(Meisai1("OtherShishutsumaeShotokuPercentGaku")) _
                                                     - NDec(Meisai1("OtherSonkinSannyuGaku")) _
                                                     - NDec(Meisai1("OtherShiteiKifuGaku2"))
            Else
                Meisai1("OtherSonkinFusannyuGaku") = NDec(Meisai1("OtherKokugaiIgaiKifuGaku")) _
                                                     - NDec(Meisai1("OtherSonkinSannyuLimitGaku")) _
                                                     - NDec(Meisai1("OtherSonkinSannyuGaku")) _
                                                     - NDec(Meisai1("OtherShiteiKifuGaku2"))
            End If
            If NDec(Meisai1("OtherSonkinFusannyuGaku")) < 0 Then
                Meisai1("OtherSonkinFusannyuGaku") = 0
            End If
        End If

        Meisai1("OtherSonkinFusannyuKokugaiKifuGaku") = NDec(Meisai1("OtherKokugaiKifuGaku"))
        Meisai1("OtherSonkinFusannyuRenketsuHojinKifuGaku") = NDec(Meisai1("OtherRenketsuHojinKifuGaku"))
        ' The total adds back the excluded amount and OtherRenketsuHojinKifuGaku, then is clamped
        ' at 0.
        Meisai1("OtherSonkinFusannyuSashihikiTotal") = NDec(Meisai1("OtherSonkinFusannyuGaku")) + NDec(Meisai1("OtherSonkinFusannyuKokugaiKifuGaku")) + NDec(Meisai1("OtherSonkinFusannyuRenketsuHojinKifuGaku")) 'B14_47
        If NDec(Meisai1("OtherSonkinFusannyuSashihikiTotal")) < 0 Then
            Meisai1("OtherSonkinFusannyuSashihikiTotal") = 0
        End If

        ' Mirror of the reset on the first path. Every Koeki* column is zeroed, including the
        ' stored inputs KoekiRishiKuriireGaku, KoekiMinashiKifuGaku, KoekiOtherKifuGaku,
        ' KoekiSpecialGendoGaku, KoekiYushiGaku and KoekiKokugaiKifuGaku. A later run on the first
        ' path therefore starts from 0 for those inputs.
        Meisai1("KoekiPrintDelLineKbnLeft") = 0
        Meisai1("KoekiPrintDelLineKbnRight") = 0
        Meisai1("KoekiRishiKuriireGaku") = 0D
        Meisai1("KoekiMinashiKifuGaku") = 0D
        Meisai1("KoekiOtherKifuGaku") = 0D
        Meisai1("KoekiKifuGakuTotal") = 0D
        Meisai1("KoekiShotokuKariTotal") = 0D
        Meisai1("KoekiShishutsumaeShotokuGaku") = 0D
        Meisai1("KoekiShishutsumaeShotokuPercentGaku") = 0D
        Meisai1("KoekiSpecialGendoGaku") = 0D
        Meisai1("KoekiYushiGaku") = 0D
        Meisai1("KoekiSonkinSannyuLimitGaku") = 0D
        Meisai1("KoekiShiteiKifuGaku2") = 0D
        Meisai1("KoekiKokugaiKifuGaku") = 0D
        Meisai1("KoekiKokugaiIgaiKifuGaku") = 0D
        Meisai1("KoekiSonkinFusannyuGaku") = 0D
        Meisai1("KoekiSonkinFusannyuKokugaiKifuGaku") = 0D
        Meisai1("KoekiSonkinFusannyuSashihikiTotal") = 0D

        Return ds
    End Function
End Class
End Namespace
