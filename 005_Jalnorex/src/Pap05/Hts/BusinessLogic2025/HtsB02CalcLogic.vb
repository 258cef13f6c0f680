' Computes the family-company judgement and the specified-family-company judgement, writing
' ratios, totals and a result code into the first row of M_HtsB02. CalcControl and CalcBeppyo both
' hand the DataSet to Calc, which runs ZeiKaiAfterCalc and returns the DataSet it was given. The
' calculation reads ranked detail rows from M_HtsB02Meisai, corporation flags from the first row
' of M_HtsBasicInfo and the capital amount from the first row of M_CmmKomonsakiInfo, so each of
' these tables must exist and hold the rows indexed. Totals such as KabunushiShusshikin are
' written to the summary row and read back from it later in the same pass, so the order of the
' steps matters.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess.SqlClient

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' Declares no fields of its own; every result goes into the DataSet passed in, so calls with
    ''' different DataSets do not share results through this class.
    ''' </summary>
    <ClassVersion("1.8.1")>
    Public Class HtsB02CalcLogic
        Inherits BusinessLogicBase

#Region "公開関数"

        ''' <summary>
        ''' 計算処理を行います
        ''' </summary>
        ''' <param name="ds">計算処理を行うデータベースのレコードを取得するためのデータセット</param>
        ''' <returns>計算処理を行ったデータセット</returns>
        ''' <remarks></remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet


            ' Only forwards to Calc; it shares one code path with CalcBeppyo, so a change to the
            ' judgement affects both entry points.
            ds = Calc(UserContext, ds)

            Return ds

        End Function
        ''' <summary>
        ''' Behaves the same as CalcControl; both forward to Calc and return its result.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet


            ds = Calc(UserContext, ds)

            Return ds

        End Function


#End Region

#Region "個別関数"

        ''' <summary>
        ''' 同族会社等の判定の計算を行います
        ''' </summary>
        ''' <param name="ds">計算処理を行うデータベースのレコードを取得するためのデータセット</param>
        ''' <returns>計算処理を行ったデータセット</returns>
        ''' <remarks></remarks>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' The judgement is the only step; the DataSet returned is the object passed in, with
            ' row 0 of M_HtsB02 updated in place.
            ds = ZeiKaiAfterCalc(UserContext, ds)


            Return ds
        End Function

        ''' <summary>
        ''' 同族会社等の判定の計算を行います
        ''' </summary>
        ''' <param name="ds">計算処理を行うデータベースのレコードを取得するためのデータセット</param>
        ''' <returns>計算処理を行ったデータセット</returns>
        ''' <remarks></remarks>
        Private Function ZeiKaiAfterCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Any exception is rethrown to the caller, for example from a missing table or an
            ' empty table when Rows(0) is read; values already written to drM before the failure
            ' are not undone.
            Try
                ' Only the first summary row is judged, and outputs are written into it as each
                ' step completes.
                Dim drM As DataRow = ds.Tables("M_HtsB02").Rows(0)
                Dim dtM As DataTable = ds.Tables("M_HtsB02Meisai")

                ' 中間計算用変数
                Dim dozokuShusshiWariai As Decimal
                Dim dozokuShusshiWariaiGiketsuken As Decimal
                Dim dozokuShusshiWariaiShain As Decimal
                Dim dozokuShusshiRate05 As Decimal
                Dim TokuteiRateRoundedKabushiki05 As Decimal
                Dim TokuteiRateRoundedGiketsuken05 As Decimal
                Dim TokuteiRateRoundedShain05 As Decimal

                Dim shihonkinOver As Boolean
                ' dozokuOver becomes True when any one of the three measures (shares, voting
                ' rights, members) is over half; shihonkinOver decides whether the
                ' specified-family test runs at all.
                Dim dozokuOver As Boolean
                Dim sharehloderCount As Integer

                dozokuShusshiWariai = 0
                dozokuShusshiWariaiGiketsuken = 0
                dozokuShusshiWariaiShain = 0
                dozokuShusshiRate05 = 0
                TokuteiRateRoundedKabushiki05 = 0
                TokuteiRateRoundedGiketsuken05 = 0
                TokuteiRateRoundedShain05 = 0

                shihonkinOver = False
                dozokuOver = False
                ' Set when any of the three specified-family measures is over half; it stays False
                ' unless the specified test branch runs.
                Dim tokuteiOverLast As Boolean = False

                ' 上位3順位の株主の株式数等の合計
                Dim dvKabushiki As DataView = New DataView(dtM)
                ' Rows without a share rank are excluded, and the ascending sort puts rank 1 first
                ' and keeps rows of equal rank next to each other, which the distinct-rank
                ' counting below relies on.
                dvKabushiki.RowFilter = "Isnull(JuniKabushikiSu, 0) <> 0"
                dvKabushiki.Sort = "JuniKabushikiSu ASC"

                Dim kabushikishabozokuSeigen As Decimal = 0
                Dim index As Integer = -1
                sharehloderCount = 0
                ' Adds the amounts of every row within the first three distinct ranks, and rows
                ' whose two amounts are both zero are skipped before counting so they do not use
                ' up a rank. Example: ranks 1, 1, 2, 3, 4 with amounts 100, 50, 80, 30, 20 give
                ' 260, and the rank-4 row is the fourth distinct rank and ends the loop.
                For Each drv As DataRowView In dvKabushiki
                    If NDec(drv("HiShihaiHojinShusshiKingaku")) = 0 _
                       AndAlso NDec(drv("SonotaKabunushiShusshiKingaku")) = 0 Then
                        Continue For
                    End If
                    If NInt(drv("JuniKabushikiSu")) <> index Then
                        sharehloderCount = sharehloderCount + 1
                        If sharehloderCount > 3 Then
                            Exit For
                        End If
                        index = NInt(drv("JuniKabushikiSu"))
                    End If
                    kabushikishabozokuSeigen += NDec(drv("HiShihaiHojinShusshiKingaku")) + NDec(drv("SonotaKabunushiShusshiKingaku"))

                Next
                ' Stored first because the ratio below reads the total back from drM, not from the
                ' local variable.
                drM("KabunushiShusshikin") = kabushikishabozokuSeigen

                ' 株式数等による判定割合の計算
                If NDec(drM("KimatsuKabushikiSu")) - NDec(drM("KimatsuKabushikiSuUchi")) = 0 Then
                    drM("DozokuHanteiRateKabushikiSu") = 0D
                Else
                    ' The denominator is KimatsuKabushikiSu less KimatsuKabushikiSuUchi. The ratio
                    ' is kept to three decimals for the later comparison, and the stored rate is
                    ' cut to one decimal. Example: 600 against 1000 gives 60.000 and a stored
                    ' 60.0. When the denominator is zero, the local ratio stays 0.
                    dozokuShusshiWariai = RoundDown(Divide(NDec(drM("KabunushiShusshikin")), NDec(drM("KimatsuKabushikiSu")) - NDec(drM("KimatsuKabushikiSuUchi")), 10) * 100, 3)
                    drM("DozokuHanteiRateKabushikiSu") = RoundDown(dozokuShusshiWariai, 1)
                    ' Doubling the total means exactly half does not count: 500 of 1000 gives 1000
                    ' > 1000, which is False, while 501 sets dozokuOver.
                    If (NDec(drM("KabunushiShusshikin")) * 2 > NDec(drM("KimatsuKabushikiSu")) - NDec(drM("KimatsuKabushikiSuUchi"))) Then

                        dozokuOver = True
                    End If
                End If

                ' 期末議決権保有数なし（=株主議決権なし）の算定対象は、計算しない
                ' 上位3順位の議決権の数による判定割合の計算
                If NInt(drM("KimatsuGiketukenSu")) > 0 Then
                    ' When KabunushiGiketsukenSuKbn is False, the voting total is rebuilt from the
                    ' detail rows; otherwise the KabunushiGiketsukenSu already in drM is used as
                    ' it stands.
                    If NBool(drM("KabunushiGiketsukenSuKbn")) = False Then
                        ' The same DataView is refiltered and resorted by voting-rights rank,
                        ' replacing the share-rank view used above.
                        dvKabushiki.RowFilter = "Isnull(JuniGiketsukenSu, 0) <> 0"
                        dvKabushiki.Sort = "JuniGiketsukenSu ASC"

                        Dim giketsukenshaSu As Decimal = 0
                        Dim indexGiketsuken As Integer = -1
                        sharehloderCount = 0
                        ' Follows the same first-three-distinct-ranks rule as for shares, but a
                        ' row is skipped only when all three voting columns are zero, and all
                        ' three are added.
                        For Each drv As DataRowView In dvKabushiki
                            If NDec(drv("HiShihaiHojinGiketsukenSu")) = 0 Then
                                If NDec(drv("SonotaKabunushiGiketsukenSu")) = 0 Then
                                    If NDec(drv("SonotaKabunushiGiketsukenSuSoto")) = 0 Then
                                        Continue For
                                    End If
                                End If
                            End If
                            If NInt(drv("JuniGiketsukenSu")) <> indexGiketsuken Then
                                sharehloderCount = sharehloderCount + 1
                                If sharehloderCount > 3 Then
                                    Exit For
                                End If
                                indexGiketsuken = NInt(drv("JuniGiketsukenSu"))
                            End If
                            giketsukenshaSu += NDec(drv("HiShihaiHojinGiketsukenSu")) + NDec(drv("SonotaKabunushiGiketsukenSu")) + NDec(drv("SonotaKabunushiGiketsukenSuSoto"))
                        Next
                        ' Overwrites the stored total only on the rebuild path; the ratio below
                        ' reads it from drM either way.
                        drM("KabunushiGiketsukenSu") = giketsukenshaSu
                    End If

                    If NDec(drM("KimatsuGiketukenSu")) - NDec(drM("KimatsuGiketsukenSuUchi")) = 0 Then
                        drM("DozokuHanteiRateGiketsukenSu") = 0D
                    Else
                        ' Uses the same three-decimal ratio and one-decimal stored rate as for
                        ' shares, against KimatsuGiketukenSu less KimatsuGiketsukenSuUchi.
                        dozokuShusshiWariaiGiketsuken = RoundDown(Divide(NDec(drM("KabunushiGiketsukenSu")), NDec(drM("KimatsuGiketukenSu")) - NDec(drM("KimatsuGiketsukenSuUchi")), 10) * 100, 3)
                        drM("DozokuHanteiRateGiketsukenSu") = RoundDown(dozokuShusshiWariaiGiketsuken, 1)
                        If (NDec(drM("KabunushiGiketsukenSu")) * 2 > NDec(drM("KimatsuGiketukenSu")) - NDec(drM("KimatsuGiketsukenSuUchi"))) Then

                            dozokuOver = True
                        End If
                    End If
                Else
                    ' With no period-end voting rights, the ratio stays 0, and a rebuilt total is
                    ' cleared while a total kept by the flag is left unchanged.
                    If NBool(drM("KabunushiGiketsukenSuKbn")) = False Then
                        drM("KabunushiGiketsukenSu") = 0
                    End If
                    drM("DozokuHanteiRateGiketsukenSu") = 0D
                End If

                ' 社員の数による判定割合の計算
                If NInt(drM("KimatsuShainSuTotal")) > 0 Then
                    ' Members use ShainDozokuTotalMax taken directly from drM; no detail rows are
                    ' read for this measure.
                    dozokuShusshiWariaiShain = RoundDown(Divide(NDec(drM("ShainDozokuTotalMax")), NDec(drM("KimatsuShainSuTotal")), 10) * 100, 3)

                    drM("DozokuHanteiRateShainSu") = RoundDown(dozokuShusshiWariaiShain, 1)
                    If (NDec(drM("ShainDozokuTotalMax")) * 2 > NDec(drM("KimatsuShainSuTotal"))) Then

                        dozokuOver = True
                    End If
                Else
                    drM("DozokuHanteiRateShainSu") = 0D
                End If

                ' Picks the largest of the three three-decimal ratios and copies the matching
                ' one-decimal stored rate into DozokuHanteiRate; on a tie the later measure wins,
                ' which stores the same value. Example: ratios 60.123, 45.000 and 0 select the
                ' share rate 60.1.
                If dozokuShusshiWariai <= dozokuShusshiWariaiGiketsuken Then
                    If dozokuShusshiWariaiGiketsuken <= dozokuShusshiWariaiShain Then
                        dozokuShusshiRate05 = dozokuShusshiWariaiShain
                        drM("DozokuHanteiRate") = NDec(drM("DozokuHanteiRateShainSu"))
                    Else
                        dozokuShusshiRate05 = dozokuShusshiWariaiGiketsuken
                        drM("DozokuHanteiRate") = NDec(drM("DozokuHanteiRateGiketsukenSu"))
                    End If
                Else
                    If dozokuShusshiWariai <= dozokuShusshiWariaiShain Then
                        dozokuShusshiRate05 = dozokuShusshiWariaiShain
                        drM("DozokuHanteiRate") = NDec(drM("DozokuHanteiRateShainSu"))
                    Else
                        dozokuShusshiRate05 = dozokuShusshiWariai
                        drM("DozokuHanteiRate") = NDec(drM("DozokuHanteiRateKabushikiSu"))
                    End If

                End If

                ' When SeisanHojinKbn is "2", the specified test is skipped. Otherwise capital
                ' above 100,000,000 qualifies, and capital at or below it qualifies unless
                ' HiChushoHojinKbn is "0". Example: capital 50,000,000 with HiChushoHojinKbn "1"
                ' still sets shihonkinOver.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) <> "2" Then
                    If NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) > 100000000 Then
                        shihonkinOver = True
                    Else
                        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HiChushoHojinKbn")) = "0" Then
                            shihonkinOver = False
                        Else
                            shihonkinOver = True
                        End If
                    End If

                Else
                    shihonkinOver = False
                End If


                ' 特定同族会社の判定
                If shihonkinOver = True Then
                    ' The specified-family ratios are computed only when some family measure is
                    ' already over half; otherwise their outputs are zeroed in the Else branch.
                    If dozokuOver = True Then
                        ' その他の株主の株式数等の計算
                        drM("SonotaKabunushiKabusikiSu") = 0D
                        Dim SeisanKabusikiSonotaKabunushiSeigen As Decimal
                        ' Totals the other-shareholder amounts of every rank-1 row, scanning all
                        ' detail rows rather than the filtered view.
                        For Each drMeisai As DataRow In dtM.Rows
                            If (NInt(drMeisai("JuniKabushikiSu"))) = 1 Then
                                SeisanKabusikiSonotaKabunushiSeigen += NDec(drMeisai("SonotaKabunushiShusshiKingaku"))
                            End If
                        Next
                        ' A positive rank-1 total is stored directly, and a negative total leaves
                        ' the 0 written above.
                        If SeisanKabusikiSonotaKabunushiSeigen > 0 Then
                            drM("SonotaKabunushiKabusikiSu") = SeisanKabusikiSonotaKabunushiSeigen
                        ElseIf SeisanKabusikiSonotaKabunushiSeigen = 0 Then
                            Dim juniCount As Integer = 0
                            Dim SonotaKabunushiKabusikiSu As Decimal
                            Dim junii As Integer = 1
                            For Each drMeisai As DataRow In dtM.Rows
                                If (NInt(drMeisai("JuniKabushikiSu"))) > juniCount Then
                                    juniCount = (NInt(drMeisai("JuniKabushikiSu")))
                                End If
                            Next
                            ' When rank 1 totals zero, ranks are tried from 1 up to the highest
                            ' rank found, and the first rank whose running total becomes positive
                            ' is stored. Example: ranks 1 and 2 contribute 0 and rank 3
                            ' contributes 40, so 40 is stored. If every rank is zero, the value
                            ' stays 0.
                            While juniCount >= junii
                                For Each drMeisai As DataRow In dtM.Rows
                                    If NInt(drMeisai("JuniKabushikiSu")) = junii Then
                                        SonotaKabunushiKabusikiSu += NDec(drMeisai("SonotaKabunushiShusshiKingaku"))
                                    End If
                                Next
                                If SonotaKabunushiKabusikiSu > 0 Then
                                    drM("SonotaKabunushiKabusikiSu") = SonotaKabunushiKabusikiSu
                                    Exit While
                                ElseIf SonotaKabunushiKabusikiSu = 0 Then
                                    drM("SonotaKabunushiKabusikiSu") = 0
                                    junii += 1
                                End If
                            End While
                        End If
                        ' 株式数等による特定同族会社の判定割合の計算
                        If NDec(drM("KimatsuKabushikiSu")) - NDec(drM("KimatsuKabushikiSuUchi")) = 0 Then
                            drM("TokuteiHanteiRateKabushikiSu") = 0D
                        Else
                            ' Uses the same ratio form as the family test, with
                            ' SonotaKabunushiKabusikiSu as the numerator; more than half sets
                            ' tokuteiOverLast.
                            TokuteiRateRoundedKabushiki05 = RoundDown(Divide(NDec(drM("SonotaKabunushiKabusikiSu")), NDec(drM("KimatsuKabushikiSu")) - NDec(drM("KimatsuKabushikiSuUchi")), 10) * 100, 3)
                            drM("TokuteiHanteiRateKabushikiSu") = RoundDown(TokuteiRateRoundedKabushiki05, 1)
                            If NDec(drM("SonotaKabunushiKabusikiSu")) * 2 > (NDec(drM("KimatsuKabushikiSu")) - NDec(drM("KimatsuKabushikiSuUchi"))) Then

                                tokuteiOverLast = True

                            End If
                        End If


                        If NInt(drM("KimatsuGiketukenSu")) > 0 Then

                            ' 議決権の数による特定同族会社の判定割合の計算
                            If NBool(drM("SonotaKabunushiGiketsukenSuKbn")) = False Then
                                ' The voting total is rebuilt only when
                                ' SonotaKabunushiGiketsukenSuKbn is False, and the view is
                                ' refiltered by voting-rights rank again.
                                dvKabushiki.RowFilter = "Isnull(JuniGiketsukenSu, 0) <> 0"
                                dvKabushiki.Sort = "JuniGiketsukenSu ASC"

                                Dim SonotaKabunushiGiketsukenSuTokutei As Decimal = 0
                                Dim indexTokutei As Integer = -1
                                sharehloderCount = 0
                                ' Unlike the three-rank loops, this stops at the second distinct
                                ' rank, so only the first rank with a nonzero other-shareholder
                                ' voting value is summed; rows holding only
                                ' HiShihaiHojinGiketsukenSu are skipped and do not use up the
                                ' rank.
                                For Each drv As DataRowView In dvKabushiki
                                    If NDec(drv("SonotaKabunushiGiketsukenSu")) = 0 Then
                                        If NDec(drv("SonotaKabunushiGiketsukenSuSoto")) = 0 Then
                                            Continue For
                                        End If
                                    End If
                                    If NInt(drv("JuniGiketsukenSu")) <> indexTokutei Then
                                        sharehloderCount = sharehloderCount + 1
                                        If sharehloderCount > 1 Then
                                            Exit For
                                        End If
                                        indexTokutei = NInt(drv("JuniGiketsukenSu"))
                                    End If
                                    SonotaKabunushiGiketsukenSuTokutei += NDec(drv("SonotaKabunushiGiketsukenSu")) + NDec(drv("SonotaKabunushiGiketsukenSuSoto"))
                                Next
                                drM("SonotaKabunushiGiketsukenSu") = SonotaKabunushiGiketsukenSuTokutei
                            End If

                            If NDec(drM("KimatsuGiketukenSu")) - NDec(drM("KimatsuGiketsukenSuUchi")) = 0 Then
                                TokuteiRateRoundedGiketsuken05 = 0
                            Else
                                TokuteiRateRoundedGiketsuken05 = RoundDown(Divide(NDec(drM("SonotaKabunushiGiketsukenSu")), NDec(drM("KimatsuGiketukenSu")) - NDec(drM("KimatsuGiketsukenSuUchi")), 10) * 100, 3)

                                If (NDec(drM("SonotaKabunushiGiketsukenSu")) * 2 > (NDec(drM("KimatsuGiketukenSu")) - NDec(drM("KimatsuGiketsukenSuUchi")))) Then

                                    tokuteiOverLast = True

                                End If
                            End If
                            ' Written after both paths, so a zero denominator also stores a rate
                            ' of 0.
                            drM("TokuteiHanteiRateGiketsukenSu") = RoundDown(TokuteiRateRoundedGiketsuken05, 1)
                        Else
                            If NBool(drM("SonotaKabunushiGiketsukenSuKbn")) = False Then
                                drM("SonotaKabunushiGiketsukenSu") = 0
                            End If
                            drM("TokuteiHanteiRateGiketsukenSu") = 0D
                        End If

                        If NInt(drM("KimatsuShainSuTotal")) = 0 Then
                            drM("TokuteiHanteiRateShainSu") = 0D
                        Else
                            ' Uses SonotaKabunushiDozokuTotalMax from drM, again without reading
                            ' the detail rows.
                            TokuteiRateRoundedShain05 = RoundDown(Divide(NDec(drM("SonotaKabunushiDozokuTotalMax")), NDec(drM("KimatsuShainSuTotal")), 10) * 100, 3)

                            drM("TokuteiHanteiRateShainSu") = RoundDown(TokuteiRateRoundedShain05, 1)
                            If (NDec(drM("SonotaKabunushiDozokuTotalMax")) * 2 > NDec(drM("KimatsuShainSuTotal"))) Then

                                tokuteiOverLast = True

                            End If
                        End If

                        ' Uses the same largest-of-three selection as DozokuHanteiRate, and a
                        ' measure not computed above keeps a ratio of 0 in the comparison.
                        If TokuteiRateRoundedKabushiki05 <= TokuteiRateRoundedGiketsuken05 Then
                            If TokuteiRateRoundedGiketsuken05 <= TokuteiRateRoundedShain05 Then
                                drM("TokuteiHanteiRate") = NDec(drM("TokuteiHanteiRateShainSu"))
                            Else
                                drM("TokuteiHanteiRate") = NDec(drM("TokuteiHanteiRateGiketsukenSu"))
                            End If
                        Else
                            If TokuteiRateRoundedKabushiki05 <= TokuteiRateRoundedShain05 Then
                                drM("TokuteiHanteiRate") = NDec(drM("TokuteiHanteiRateShainSu"))
                            Else
                                drM("TokuteiHanteiRate") = NDec(drM("TokuteiHanteiRateKabushikiSu"))
                            End If

                        End If
                    Else


                        ' When the family test is not met, the share outputs and rates are
                        ' cleared, the voting total is cleared only when the flag marks it for
                        ' rebuilding, and SonotaKabunushiDozokuTotalMax is left unchanged.
                        drM("SonotaKabunushiKabusikiSu") = 0
                        drM("TokuteiHanteiRateKabushikiSu") = 0D


                        If NBool(drM("SonotaKabunushiGiketsukenSuKbn")) = False Then
                            drM("SonotaKabunushiGiketsukenSu") = 0
                        End If
                        drM("TokuteiHanteiRateGiketsukenSu") = 0D

                        drM("TokuteiHanteiRateShainSu") = 0D
                        drM("TokuteiHanteiRate") = 0D

                    End If

                    ' A HojinKbn other than "0" gives no result. Otherwise the code is "0" for
                    ' specified family, "1" for family and "2" for neither, and the specified
                    ' result takes priority.
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) <> "0" Then
                        drM("HanteiResult") = DBNull.Value
                    ElseIf tokuteiOverLast = True Then
                        drM("HanteiResult") = "0"
                    ElseIf dozokuOver = True Then
                        drM("HanteiResult") = "1"
                    Else
                        drM("HanteiResult") = "2"
                    End If

                Else

                    ' When the capital test is not met, every specified-family output is cleared
                    ' unconditionally, including the voting total regardless of its flag and
                    ' SonotaKabunushiDozokuTotalMax.
                    drM("SonotaKabunushiKabusikiSu") = 0
                    drM("TokuteiHanteiRateKabushikiSu") = 0D
                    drM("SonotaKabunushiGiketsukenSu") = 0
                    drM("TokuteiHanteiRateGiketsukenSu") = 0D
                    drM("SonotaKabunushiDozokuTotalMax") = 0
                    drM("TokuteiHanteiRateShainSu") = 0D

                    drM("TokuteiHanteiRate") = 0D

                    ' Without the specified test, the result can only be no value, "1" or "2".
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) <> "0" Then
                        drM("HanteiResult") = DBNull.Value
                    ElseIf dozokuOver = True Then
                        drM("HanteiResult") = "1"
                    Else
                        drM("HanteiResult") = "2"
                    End If

                End If
                ' Returns the same DataSet instance that was passed in, now with row 0 of M_HtsB02
                ' updated.
                Return ds

            Catch ex As Exception
                Throw ex
            End Try

        End Function
#End Region

    End Class
End Namespace
