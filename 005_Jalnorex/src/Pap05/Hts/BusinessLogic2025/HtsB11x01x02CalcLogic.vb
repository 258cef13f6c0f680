' Computes the bad-debt allowance schedule by filling derived columns in the passed DataSet in
' place and then returning it. CalcControl and CalcBeppyo both delegate to Calc, so they produce
' identical results. Calc reads the first rows of M_HtsBasicInfo and M_CmmKomonsakiInfo to decide
' ShoriKbn. It then fills each detail row of M_HtsB11x01x02Meisai and sums those rows into the
' single header row of M_HtsB11x01x02. Later steps read values that earlier steps wrote to that
' header row, so the order of the blocks in Calc matters.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute


Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' HtsB11x01x02用計算を行うクラスです。
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.4.0")> Public Class HtsB11x01x02CalcLogic
    Inherits BusinessLogicBase
#Region " 公開メソッド "
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ds = Calc(UserContext, ds)
        Return ds
    End Function
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ds = Calc(UserContext, ds)
        Return ds
    End Function
    ''' <summary>
    ''' Expects M_HtsB11x01x02 to have at least one row; every header value is read from and written
    ''' to row 0.
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim dr As DataRow = ds.Tables("M_HtsB11x01x02").Rows(0)

        Dim kimatsuZandakaSum As Decimal
        Dim kashidaoreHininSum As Decimal
        Dim kashidaoreMinashiSum As Decimal
        Dim kobetsuUrikakeSum As Decimal
        Dim kinsenSaikenSum As Decimal
        Dim renketsuUrikakeSum As Decimal
        Dim kimatsuIkkatsuSum As Decimal
        Dim saikenHininSum As Decimal
        Dim sashihikiIkkatsuSum As Decimal

        Dim i As Integer = 0

        '処理区分を取得
        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn")) = "4" Then  '法人区分が普法人以外は飛ばす
            If NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin")) > 100000000 Then '資本金が￥100,000,000を超える場合
                dr("ShoriKbn") = "1"
            ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HiChushoHojinKbn")) = "1" Then   '資本金が100,000,000以下かつ非中小法人区分が非中小法人の場合
                dr("ShoriKbn") = "1"
            End If
        End If

        With ds.Tables("M_HtsB11x01x02Meisai")
            For i = 0 To .Rows.Count - 1
                ' Example: KimatsuZandaka 1,000 + KashidaoreHinin 50 − KashidaoreMinashi 20 −
                ' KobetsuUrikake 100 − KinsenSaiken 30 − RenketsuUrikake 0 gives 900.
                .Rows(i)("KimatsuIkkatsuGaku") = _
                    NDec(.Rows(i)("KimatsuZandaka")) + _
                    NDec(.Rows(i)("KashidaoreHininGaku")) - _
                    NDec(.Rows(i)("KashidaoreMinashiGaku")) - _
                    NDec(.Rows(i)("KobetsuUrikakeGaku")) - _
                    NDec(.Rows(i)("KinsenSaikenGaku")) - _
                    NDec(.Rows(i)("RenketsuUrikakeGaku"))

                ' Reads back the value just written on this row, so this line must stay after the
                ' KimatsuIkkatsuGaku assignment.
                .Rows(i)("SashihikiIkkatsuGaku") = NDec(.Rows(i)("KimatsuIkkatsuGaku")) - NDec(.Rows(i)("SaikenHininGaku"))


                '総括表用
                '***************************************
                kimatsuZandakaSum = kimatsuZandakaSum + NDec(.Rows(i)("KimatsuZandaka"))

                'a 貸倒れ発生額 KashidaoreHinin
                kashidaoreHininSum = kashidaoreHininSum + NDec(.Rows(i)("KashidaoreHininGaku"))

                'b 貸倒れ見込額 KashidaoreMinashi
                kashidaoreMinashiSum = kashidaoreMinashiSum + NDec(.Rows(i)("KashidaoreMinashiGaku"))

                'c 個別評価による債権額 KobetsuUrikake
                kobetsuUrikakeSum = kobetsuUrikakeSum + NDec(.Rows(i)("KobetsuUrikakeGaku"))

                'd 金銭債権額 KinsenSaikenTotal
                kinsenSaikenSum = kinsenSaikenSum + NDec(.Rows(i)("KinsenSaikenGaku"))

                'e 連結納税受入額 RenketsuUrikakeTotal
                renketsuUrikakeSum = renketsuUrikakeSum + NDec(.Rows(i)("RenketsuUrikakeGaku"))

                kimatsuIkkatsuSum = kimatsuIkkatsuSum + NDec(.Rows(i)("KimatsuIkkatsuGaku"))

                saikenHininSum = saikenHininSum + NDec(.Rows(i)("SaikenHininGaku"))

                sashihikiIkkatsuSum = sashihikiIkkatsuSum + NDec(.Rows(i)("SashihikiIkkatsuGaku"))

                '***************************************
            Next
        End With

        ' These header totals are plain sums of the detail rows. SaikenHininTotal and
        ' SashihikiIkkatsuTotal may be overwritten below when a deduction total applies.
        dr("KimatsuZandakaTotal") = kimatsuZandakaSum
        dr("KashidaoreHininTotal") = kashidaoreHininSum
        dr("KashidaoreMinashiTotal") = kashidaoreMinashiSum
        dr("KobetsuUrikakeSaikenTotal") = kobetsuUrikakeSum
        dr("KinsenSaikenTotal") = kinsenSaikenSum
        dr("RenketsuUrikakeTotal") = renketsuUrikakeSum
        dr("KimatsuIkkatsuTotal") = kimatsuIkkatsuSum
        dr("SaikenHininTotal") = saikenHininSum
        dr("SashihikiIkkatsuTotal") = sashihikiIkkatsuSum

        With ds.Tables("M_HtsB11x01x02Meisai")
            ' The deduction rate is only recalculated when there are exactly 12 detail rows. With
            ' any other count, SaikenKojoRate and SaikenKojoTotal keep their previous values.
            If .Rows.Count = 12 Then
                If Not (NDec(.Rows(0)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(1)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(2)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(3)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(4)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(5)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(6)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(7)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(8)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(9)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(10)("SaikenHininGaku")) = 0 AndAlso _
                    NDec(.Rows(11)("SaikenHininGaku")) = 0) Then
                    ' A nonzero SaikenHininGaku on any row disables the ratio-based deduction.
                    dr("SaikenKojoRate") = 0
                    dr("SaikenKojoTotal") = 0
                ElseIf NDec(dr("KimatsuIkkatsuTotalTo120331")) > 0 Then
                    ' Example: SaikenKojoTotalTo120331 3,000 / KimatsuIkkatsuTotalTo120331
                    ' 1,000,000 gives a rate of 0.003. With KimatsuIkkatsuTotal 900,000,
                    ' SaikenKojoTotal is 2,700. The > 0 check guards the division.
                    dr("SaikenKojoRate") = Math.RoundDown(Math.Divide(NDec(dr("SaikenKojoTotalTo120331")), NDec(dr("KimatsuIkkatsuTotalTo120331")), 10), 3)
                    dr("SaikenKojoTotal") = Math.RoundDown(NDec(dr("KimatsuIkkatsuTotal")) * NDec(dr("SaikenKojoRate")), 0)
                Else
                    dr("SaikenKojoRate") = 0
                    dr("SaikenKojoTotal") = 0
                End If
            End If
        End With

        ' A nonzero SaikenKojoTotal replaces the summed SaikenHininTotal, and
        ' SashihikiIkkatsuTotal is then recomputed from it. With 900,000 and 2,700, the result is
        ' 897,200.
        If NDec(dr("SaikenKojoTotal")) <> 0 Then
            dr("SaikenHininTotal") = NDec(dr("SaikenKojoTotal"))
        End If
        If NDec(dr("SaikenKojoTotal")) <> 0 Then
            dr("SashihikiIkkatsuTotal") = NDec(dr("KimatsuIkkatsuTotal")) - NDec(dr("SaikenHininTotal"))
        End If

        With ds.Tables("M_HtsB11x01x02Meisai")
            ' Uses the same condition under which the ratio branch above ran. Only the per-row
            ' amounts are cleared; SashihikiIkkatsuTotal keeps its header value.
            If .Rows.Count = 12 AndAlso _
                NDec(.Rows(0)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(1)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(2)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(3)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(4)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(5)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(6)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(7)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(8)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(9)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(10)("SaikenHininGaku")) = 0 AndAlso _
                NDec(.Rows(11)("SaikenHininGaku")) = 0 AndAlso _
                NDec(dr("KimatsuIkkatsuTotalTo120331")) > 0 Then
                For i = 0 To .Rows.Count - 1
                    .Rows(i)("SashihikiIkkatsuGaku") = 0
                Next
            End If
        End With

        ' Copied here before ShoriKbn "0" zeroes it further down.
        dr("KimatsuIkkatsuChoboTotal") = NDec(dr("KimatsuIkkatsuTotal"))

        '帳簿価額/年割額
        If NInt(dr("Before3YearsJigyoNendo")) = 0 Then
            ' A zero year count yields 0 instead of dividing by zero. Example: 3,000,000 over 3
            ' years gives 1,000,000.
            dr("Before3YearsKimatsuIkkatsuChoboNenwari") = 0
        Else
            dr("Before3YearsKimatsuIkkatsuChoboNenwari") = Math.RoundDown(Math.Divide(NDec(dr("Before3YearsKimatsuIkkatsuChoboTotal")), NInt(dr("Before3YearsJigyoNendo")), 10), 0)
        End If

        '貸倒実績率　月割額の合計額 a＋b－c
        dr("Before3YearsKashidaoreSonshitsuTotal") = NDec(dr("Before3YearsKashidaoreSonshitsuI")) + NDec(dr("Before3YearsKashidaoreSonshitsuRo")) - NDec(dr("Before3YearsKashidaoreSonshitsuNi"))

        ' Negative loss sums are clamped to 0 so the historical rate cannot go negative.
        If NDec(dr("Before3YearsKashidaoreSonshitsuTotal")) < 0 Then
            dr("Before3YearsKashidaoreSonshitsuTotal") = 0
        End If

        '貸倒実績率　月割額
        If NInt(dr("Before3YearsKashidaoreSonshitsuTsuki")) = 0 Then
            dr("Before3YearsKashidaoreSonshitsuTsukiwari") = 0
        Else
            ' Annualises the loss over the month count. Example: 36,000 × 12 / 36 gives 12,000. A
            ' zero month count yields 0.
            dr("Before3YearsKashidaoreSonshitsuTsukiwari") = Math.RoundDown(Math.Divide((NDec(dr("Before3YearsKashidaoreSonshitsuTotal")) * 12), NInt(dr("Before3YearsKashidaoreSonshitsuTsuki")), 10), 0)
        End If

        '貸倒実績率
        If NDec(dr("Before3YearsKimatsuIkkatsuChoboNenwari")) = 0 Then
            dr("KashidaoreJissekiRitsu") = 0
        Else
            ' Rounded up at 4, unlike the other results, which are rounded down. Example: 12,345 /
            ' 1,000,000 = 0.012345 becomes 0.0124.
            dr("KashidaoreJissekiRitsu") = Math.RoundUp(Math.Divide(NDec(dr("Before3YearsKashidaoreSonshitsuTsukiwari")), NDec(dr("Before3YearsKimatsuIkkatsuChoboNenwari")), 10), 4)
        End If

        ' In the ShoriKbn "0" path, the book total and the historical rate are not used, and the
        ' net total after deduction feeds the limit instead. Any ShoriKbn other than "0" takes the
        ' rate-based path.
        If NStr(dr("ShoriKbn")) = "0" Then
            dr("KimatsuIkkatsuChoboTotal") = 0
        End If

        If NStr(dr("ShoriKbn")) = "0" Then
            dr("KuriireKashidaoreJissekiRitsu") = 0
        Else
            dr("KuriireKashidaoreJissekiRitsu") = NDec(dr("KashidaoreJissekiRitsu"))
        End If

        '5
        If NStr(dr("ShoriKbn")) = "0" Then
            dr("KojogoKimatsuIkkatsuChoboTotal") = NDec(dr("SashihikiIkkatsuTotal"))
        Else
            dr("KojogoKimatsuIkkatsuChoboTotal") = 0
        End If

        ' When KuriireLimitGakuKbn is set, KuriireLimitGaku is not recalculated and its stored
        ' value is used in the excess calculation.
        If Not NBool(dr("KuriireLimitGakuKbn")) Then 'チェックがついていなかった場合
            '繰入限度額
            If NStr(dr("ShoriKbn")) = "0" Then
                ' HoteiKuriireRitsu is applied per thousand. Example: 897,200 × 8 / 1000 =
                ' 7,177.6, which is rounded down to 7,177.
                dr("KuriireLimitGaku") = Math.RoundDown( _
                                    NDec(dr("KojogoKimatsuIkkatsuChoboTotal")) * NDec(dr("HoteiKuriireRitsu")) / 1000, 0)
            Else
                ' Example: 900,000 × 0.0124 gives a limit of 11,160.
                dr("KuriireLimitGaku") = Math.RoundDown( _
                                NDec(dr("KimatsuIkkatsuChoboTotal")) * NDec(dr("KuriireKashidaoreJissekiRitsu")), 0)
            End If
        End If


        '6
        dr("KuriireLimitChokaGaku") = NDec(dr("ToukiKuriireGaku")) - NDec(dr("KuriireLimitGaku"))

        '7
        If NDec(dr("KuriireLimitChokaGaku")) < 0 Then
            dr("KuriireLimitChokaGaku") = 0
        End If

        ' Sets which side's print flag is 1. Only ShoriKbn "1" gets the right-side flag; every
        ' other value, including "0", gets the left-side flag.
        If NStr(dr("ShoriKbn")) = "1" Then
            dr("KuriirePrintDelLineKbnLeft") = 0
            dr("KuriirePrintDelLineKbnRight") = 1
        Else
            dr("KuriirePrintDelLineKbnLeft") = 1
            dr("KuriirePrintDelLineKbnRight") = 0
        End If

        ' Returns the same DataSet that was passed in, with its rows updated.
        Return ds
    End Function

#End Region
End Class
End Namespace
