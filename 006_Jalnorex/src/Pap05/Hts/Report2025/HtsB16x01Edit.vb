' Fills the printed form Corhtg10 for schedule B16-01 from the office, basic-info, header and
' detail tables in the output data set, placing four detail rows on each page and then a totals
' column. OutputEdit copies the tables into typed data sets and works out the page plan into the
' fields pagecnt and amari. It then opens one form per page. On the first page it pads empty
' tables through CheckDataSet and, for PDF output, picks a layer set by testing the header and
' detail amounts against a fixed range. Each page goes through EditDataSet, which writes the
' header fields and then detail rows, the totals column, or both, depending on whether the page is
' the last one. Field writes go through ReportText, which mirrors each value into a second object
' whose name ends in '-S'.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Report.Hts
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway2025

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' EditDataSet reads pagecnt and amari, and only OutputEdit sets them, so calling EditDataSet
    ''' on an instance without a prior OutputEdit works with their initial zeros.
    ''' </summary>
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB16x01Edit
        Inherits EditBase

#Region "メンバ変数"

        'クラス名
        Private Const ClassName As String = "HtsB16x01Edit"
        ''' <summary>
        ''' Detail rows left over after full groups of four (count Mod 4). Zero means the last page
        ''' holds only the totals column. Set in OutputEdit and read in EditDataSet.
        ''' </summary>
        Private amari As Integer = 0
        ''' <summary>
        ''' Index of the last page, not the number of pages. OutputEdit loops 0 To pagecnt, so
        ''' pagecnt = 1 gives two forms. EditDataSet compares it with the page index to find the
        ''' last page.
        ''' </summary>
        Private pagecnt As Integer = 0
        ''' <summary>
        ''' Starts True and is set to False in EditDataSet for the edit-target and summary report
        ''' kinds. Nothing shown sets it back, so it stays False for the rest of the instance's
        ''' life.
        ''' </summary>
        Private RepShuruiKbn As Boolean = True
        ''' <summary>
        ''' Copied from PrintKbn of the customize holder in EditDataSet when info.Customize is
        ''' present. Otherwise it keeps its last value, which starts as False.
        ''' </summary>
        Private printKbn As Boolean = False

#End Region

#Region "Outputイベント処理"

        ''' <summary>
        ''' Entry point for one output request: loads the tables, plans the pages, then renders each
        ''' page inside its own FormOpen/FormClose pair. The page plan is computed before
        ''' CheckDataSet runs. With no detail rows, pagecnt and amari are both 0, so the single page
        ''' shows only the totals column and any padding row is never printed as a detail row.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            'レポートID CO-RHT-G10 Corhtg10.xmlを使用 票名の設定
            '           B16-01「一括償却資産の個別年度償却限度額及び残存限度額の計算に関する明細書」
            'フォームオープン

            Dim common As New CmmKomonsakiInfoData()     '-名称取得用
            Dim htsBasic As New HtsBasicInfoData()     '-新スキーマ
            Dim b16x01 As New HtsB16x01Data()
            Dim b16x01Meisai As New HtsB16x01MeisaiData()
            ' Copies the four named source tables into typed data sets, so later steps read typed
            ' rows and columns instead of untyped DataRow values.
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            b16x01.Merge(info.Data.Tables("M_HtsB16x01"))
            b16x01Meisai.Merge(info.Data.Tables("M_HtsB16x01Meisai"))

            ' Receives the next page index returned by EditDataSet. The loop variable, not this
            ' value, drives paging.
            Dim rec As Integer = 0 'データResultを用いるためシークとカレント管理
            ' Declared outside the loop, so the layer list chosen on the first page is passed to
            ' LayerSet on every later page. It stays empty for output kinds other than PDF.
            Dim pageLayer As String = String.Empty

            '--B16-01追加(start)
            If b16x01Meisai.M_HtsB16x01Meisai.Count <= 3 Then
                ' Three or fewer rows fit on one page beside the totals column, so only page 0 is
                ' produced and amari equals the row count. For example, 3 rows give pagecnt 0 and
                ' amari 3.
                pagecnt = 0
                amari = b16x01Meisai.M_HtsB16x01Meisai.Count Mod 4
            Else
                ' Four or more rows give one page per full group of four plus one more page. For 9
                ' rows, pagecnt is 2 and amari is 1: pages 0 and 1 hold four rows each, and page 2
                ' holds row 8 plus the totals. For 8 rows amari is 0, so page 2 shows only the
                ' totals.
                pagecnt = b16x01Meisai.M_HtsB16x01Meisai.Count \ 4
                amari = b16x01Meisai.M_HtsB16x01Meisai.Count Mod 4
            End If
            '--B16-01追加(end)

            For index As Integer = 0 To pagecnt
                'フォームオープン
                Report.FormOpen("Corhtg10", False)

                ' Finally closes the form even when a step throws, so a failing page does not
                ' leave its form open. The exception still leaves the loop.
                Try
                    ' Padding and layer choice run once, on the first page. The padded tables and
                    ' the chosen layer list then serve all later pages.
                    If index = 0 Then
                        '明細がひとつも存在しない場合、補充する
                        CheckDataSet(info.Data, common, b16x01, htsBasic, b16x01Meisai)

                        ' Only PDF output assigns a layer list. Receipt-data output and any other
                        ' PrintSyurui value leave pageLayer empty.
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.RecieptData
                                '元の設定で OK
                            Case PrintSyurui.PDF
                                ' CheckDataSet must run first, because IsOutGakuLengthOther reads
                                ' header row 0 of b16x01, and that row is certain to exist only
                                ' after padding. When every checked value is in range, layers
                                ' A,C,D,E are used; any value out of range swaps A for B.
                                If IsShukushoLayer(info.Data, htsBasic, b16x01Meisai, b16x01) Then
                                    pageLayer = "A,C,D,E"
                                Else
                                    pageLayer = "B,C,D,E"
                                End If
                        End Select

                    End If

                    'データ設定
                    Report.LayerSet(pageLayer)
                    PositionSetting(Report, info)
                    ' Writes one page. The loop index doubles as the page number that selects
                    ' detail rows index*4 through index*4+3.
                    rec = EditDataSet(Report, info, index, common, b16x01, htsBasic, b16x01Meisai)
                Finally
                    'フォームクローズ
                    Report.FormClose()
                End Try
            Next

            ' The typed data sets are released only after all pages are written, since every page
            ' reads these same instances.
            common.Dispose()
            htsBasic.Dispose()
            b16x01.Dispose()
            b16x01Meisai.Dispose()

        End Sub

        ''' <summary>
        ''' Applies the fixed range used for the layer choice: checked values must lie between
        ''' -99,999,999,999 and 999,999,999,999, bounds included.
        ''' </summary>
        Private Function IsShukushoLayer(ByVal ds As DataSet, ByVal htsBasic As HtsBasicInfoData, ByVal b16x01Meisai As HtsB16x01MeisaiData, ByVal b16x01 As HtsB16x01Data) As Boolean
            'OutGakuLength_Other_Shukusho:
            Return IsOutGakuLengthOther(999999999999D, -99999999999D, b16x01Meisai, b16x01)
        End Function

        ''' <summary>
        ''' Returns False as soon as any checked value in any detail row, or in header row 0, falls
        ''' outside limitMinVal to limitMaxVal. It returns True only when all of them pass. The
        ''' bounds are inclusive, so a value equal to limitMaxVal still passes. With an empty detail
        ''' table the loop does nothing and only the header row decides.
        ''' </summary>
        Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal b16x01Meisai As HtsB16x01MeisaiData, ByVal b16x01 As HtsB16x01Data) As Boolean
            '明細（１-４個目）
            With b16x01Meisai
                ' Rows are visited by position, and the first failing row ends the search.
                For k As Integer = 0 To b16x01Meisai.M_HtsB16x01Meisai.Count - 1
                    ' Example with the limits from IsShukushoLayer: a ShutokuGakuSoto of
                    ' 1,000,000,000,000 exceeds 999,999,999,999, so the function returns False at
                    ' once and PDF output uses layer B.
                    If .M_HtsB16x01Meisai(k).ShutokuGakuSoto > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ShutokuGakuSoto < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ShutokuGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ShutokuGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).AsshukuTsumitateGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).AsshukuTsumitateGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).SashihikiShutokuGakuUchi > limitMaxVal OrElse .M_HtsB16x01Meisai(k).SashihikiShutokuGakuUchi < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).SashihikiShutokuGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).SashihikiShutokuGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboKimatsuChobo > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboKimatsuChobo < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboKimatsuTsumitate > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboKimatsuTsumitate < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboTsumitateTorikuzushi > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboTsumitateTorikuzushi < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboSashihikiChoboSoto > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboSashihikiChoboSoto < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboSashihikiChobo > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboSashihikiChobo < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboSonkinKeijo > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboSonkinKeijo < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboZenkiKurikoshiSoto > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboZenkiKurikoshiSoto < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboZenkiKurikoshi > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboZenkiKurikoshi < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChoboTotal > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChoboTotal < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ZanzonGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ZanzonGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).KyuSashihikiShutoku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).KyuSashihikiShutoku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).KyuShokyakukisogaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).KyuShokyakukisogaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).KyuSanshutsuGaku1 > limitMaxVal OrElse .M_HtsB16x01Meisai(k).KyuSanshutsuGaku1 < limitMinVal Then
                        Return False
                    End If
                    ' In the detail rows, rate fields such as KyuZokaRitsu are tested against the
                    ' same limits as the amount fields.
                    If .M_HtsB16x01Meisai(k).KyuZokaRitsu > limitMaxVal OrElse .M_HtsB16x01Meisai(k).KyuZokaRitsu < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).KyuZokaGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).KyuZokaGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).KyuNormalShokyakuLimit > limitMaxVal OrElse .M_HtsB16x01Meisai(k).KyuNormalShokyakuLimit < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).KyuSanshutsuGaku2 > limitMaxVal OrElse .M_HtsB16x01Meisai(k).KyuSanshutsuGaku2 < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).Shokyakukisogaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).Shokyakukisogaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).SanshutsuGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).SanshutsuGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ZokaRitsu > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ZokaRitsu < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ZokaGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ZokaGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).NormalShokyakuLimit > limitMaxVal OrElse .M_HtsB16x01Meisai(k).NormalShokyakuLimit < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).TokiNormalShokyakuLimit > limitMaxVal OrElse .M_HtsB16x01Meisai(k).TokiNormalShokyakuLimit < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).SpecialShokyakuLimitSoto > limitMaxVal OrElse .M_HtsB16x01Meisai(k).SpecialShokyakuLimitSoto < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).SpecialShokyakuLimit > limitMaxVal OrElse .M_HtsB16x01Meisai(k).SpecialShokyakuLimit < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ZenkiFusokuGakuUchi > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ZenkiFusokuGakuUchi < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ZenkiFusokuGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ZenkiFusokuGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).TokiAllShokyakuLimitTotal > limitMaxVal OrElse .M_HtsB16x01Meisai(k).TokiAllShokyakuLimitTotal < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).TokiShokyakuGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).TokiShokyakuGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).SashihikiShokyakuGakuFusoku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).SashihikiShokyakuGakuFusoku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).SashihikiShokyakuGakuChoka > limitMaxVal OrElse .M_HtsB16x01Meisai(k).SashihikiShokyakuGakuChoka < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChokaZenkiKurikoshiGakuSoto > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChokaZenkiKurikoshiGakuSoto < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChokaZenkiKurikoshiGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChokaZenkiKurikoshiGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChokaTokiNinyoFusokuGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChokaTokiNinyoFusokuGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChokaTokiNinyoTsumitateGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChokaTokiNinyoTsumitateGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).ChokaYokukiKurikoshiGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).ChokaYokukiKurikoshiGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).FusokuYokukiKurikoshiFusokuGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).FusokuYokukiKurikoshiFusokuGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).FusokuTokiRoundGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).FusokuTokiRoundGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).FusokuYokukiKurikoshiGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).FusokuYokukiKurikoshiGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).FusokuYokukiKurikoshiZenkiGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).FusokuYokukiKurikoshiZenkiGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).FusokuYokukiKurikoshiTokiGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).FusokuYokukiKurikoshiTokiGaku < limitMinVal Then
                        Return False
                    End If
                    If .M_HtsB16x01Meisai(k).MergerSpecialShokyakuFusokuGaku > limitMaxVal OrElse .M_HtsB16x01Meisai(k).MergerSpecialShokyakuFusokuGaku < limitMinVal Then
                        Return False
                    End If
                Next
            End With

            '合計（右）
            With b16x01.M_HtsB16x01(0)
                ' Header row 0 holds the totals, and CheckDataSet makes sure it exists before
                ' OutputEdit calls this. These checks mirror the detail checks, except that
                ' KyuZokaRitsu and ZokaRitsu are not tested for the header row.
                If .ShutokuGakuSoto > limitMaxVal OrElse .ShutokuGakuSoto < limitMinVal Then
                    Return False
                End If
                If .ShutokuGaku > limitMaxVal OrElse .ShutokuGaku < limitMinVal Then
                    Return False
                End If
                If .AsshukuTsumitateGaku > limitMaxVal OrElse .AsshukuTsumitateGaku < limitMinVal Then
                    Return False
                End If
                If .SashihikiShutokuGakuUchi > limitMaxVal OrElse .SashihikiShutokuGakuUchi < limitMinVal Then
                    Return False
                End If
                If .SashihikiShutokuGaku > limitMaxVal OrElse .SashihikiShutokuGaku < limitMinVal Then
                    Return False
                End If
                If .ChoboKimatsuChobo > limitMaxVal OrElse .ChoboKimatsuChobo < limitMinVal Then
                    Return False
                End If
                If .ChoboKimatsuTsumitate > limitMaxVal OrElse .ChoboKimatsuTsumitate < limitMinVal Then
                    Return False
                End If
                If .ChoboTsumitateTorikuzushi > limitMaxVal OrElse .ChoboTsumitateTorikuzushi < limitMinVal Then
                    Return False
                End If
                If .ChoboSashihikiChoboSoto > limitMaxVal OrElse .ChoboSashihikiChoboSoto < limitMinVal Then
                    Return False
                End If
                If .ChoboSashihikiChobo > limitMaxVal OrElse .ChoboSashihikiChobo < limitMinVal Then
                    Return False
                End If
                If .ChoboSonkinKeijo > limitMaxVal OrElse .ChoboSonkinKeijo < limitMinVal Then
                    Return False
                End If
                If .ChoboZenkiKurikoshiSoto > limitMaxVal OrElse .ChoboZenkiKurikoshiSoto < limitMinVal Then
                    Return False
                End If
                If .ChoboZenkiKurikoshi > limitMaxVal OrElse .ChoboZenkiKurikoshi < limitMinVal Then
                    Return False
                End If
                If .ChoboTotal > limitMaxVal OrElse .ChoboTotal < limitMinVal Then
                    Return False
                End If
                If .ZanzonGaku > limitMaxVal OrElse .ZanzonGaku < limitMinVal Then
                    Return False
                End If
                If .KyuSashihikiShutoku > limitMaxVal OrElse .KyuSashihikiShutoku < limitMinVal Then
                    Return False
                End If
                If .KyuShokyakukisogaku > limitMaxVal OrElse .KyuShokyakukisogaku < limitMinVal Then
                    Return False
                End If
                If .KyuSanshutsuGaku1 > limitMaxVal OrElse .KyuSanshutsuGaku1 < limitMinVal Then
                    Return False
                End If
                ' The header-row checks jump from KyuSanshutsuGaku1 to KyuZokaGaku, so the
                ' header's KyuZokaRitsu never affects the result.
                If .KyuZokaGaku > limitMaxVal OrElse .KyuZokaGaku < limitMinVal Then
                    Return False
                End If
                If .KyuNormalShokyakuLimit > limitMaxVal OrElse .KyuNormalShokyakuLimit < limitMinVal Then
                    Return False
                End If
                If .KyuSanshutsuGaku2 > limitMaxVal OrElse .KyuSanshutsuGaku2 < limitMinVal Then
                    Return False
                End If
                If .Shokyakukisogaku > limitMaxVal OrElse .Shokyakukisogaku < limitMinVal Then
                    Return False
                End If
                If .SanshutsuGaku > limitMaxVal OrElse .SanshutsuGaku < limitMinVal Then
                    Return False
                End If
                ' ZokaRitsu is likewise skipped for the header row; only ZokaGaku is checked here.
                If .ZokaGaku > limitMaxVal OrElse .ZokaGaku < limitMinVal Then
                    Return False
                End If
                If .NormalShokyakuLimit > limitMaxVal OrElse .NormalShokyakuLimit < limitMinVal Then
                    Return False
                End If
                If .TokiNormalShokyakuLimit > limitMaxVal OrElse .TokiNormalShokyakuLimit < limitMinVal Then
                    Return False
                End If
                If .SpecialShokyakuLimitSoto > limitMaxVal OrElse .SpecialShokyakuLimitSoto < limitMinVal Then
                    Return False
                End If
                If .SpecialShokyakuLimit > limitMaxVal OrElse .SpecialShokyakuLimit < limitMinVal Then
                    Return False
                End If
                If .ZenkiFusokuGakuUchi > limitMaxVal OrElse .ZenkiFusokuGakuUchi < limitMinVal Then
                    Return False
                End If
                If .ZenkiFusokuGaku > limitMaxVal OrElse .ZenkiFusokuGaku < limitMinVal Then
                    Return False
                End If
                If .TokiAllShokyakuLimitTotal > limitMaxVal OrElse .TokiAllShokyakuLimitTotal < limitMinVal Then
                    Return False
                End If
                If .TokiShokyakuGaku > limitMaxVal OrElse .TokiShokyakuGaku < limitMinVal Then
                    Return False
                End If
                If .SashihikiShokyakuGakuFusoku > limitMaxVal OrElse .SashihikiShokyakuGakuFusoku < limitMinVal Then
                    Return False
                End If
                If .SashihikiShokyakuGakuChoka > limitMaxVal OrElse .SashihikiShokyakuGakuChoka < limitMinVal Then
                    Return False
                End If
                If .ChokaZenkiKurikoshiGakuSoto > limitMaxVal OrElse .ChokaZenkiKurikoshiGakuSoto < limitMinVal Then
                    Return False
                End If
                If .ChokaZenkiKurikoshiGaku > limitMaxVal OrElse .ChokaZenkiKurikoshiGaku < limitMinVal Then
                    Return False
                End If
                If .ChokaTokiNinyoFusokuGaku > limitMaxVal OrElse .ChokaTokiNinyoFusokuGaku < limitMinVal Then
                    Return False
                End If
                If .ChokaTokiNinyoTsumitateGaku > limitMaxVal OrElse .ChokaTokiNinyoTsumitateGaku < limitMinVal Then
                    Return False
                End If
                If .ChokaYokukiKurikoshiGaku > limitMaxVal OrElse .ChokaYokukiKurikoshiGaku < limitMinVal Then
                    Return False
                End If
                If .FusokuYokukiKurikoshiFusokuGaku > limitMaxVal OrElse .FusokuYokukiKurikoshiFusokuGaku < limitMinVal Then
                    Return False
                End If
                If .FusokuTokiRoundGaku > limitMaxVal OrElse .FusokuTokiRoundGaku < limitMinVal Then
                    Return False
                End If
                If .FusokuYokukiKurikoshiGaku > limitMaxVal OrElse .FusokuYokukiKurikoshiGaku < limitMinVal Then
                    Return False
                End If
                If .FusokuYokukiKurikoshiZenkiGaku > limitMaxVal OrElse .FusokuYokukiKurikoshiZenkiGaku < limitMinVal Then
                    Return False
                End If
                If .FusokuYokukiKurikoshiTokiGaku > limitMaxVal OrElse .FusokuYokukiKurikoshiTokiGaku < limitMinVal Then
                    Return False
                End If
                If .MergerSpecialShokyakuFusokuGaku > limitMaxVal OrElse .MergerSpecialShokyakuFusokuGaku < limitMinVal Then
                    Return False
                End If
            End With

            ' Reached only when no detail or header value broke a limit, which makes OutputEdit
            ' choose the A layer list.
            Return True

        End Function

        ''' <summary>
        ''' Renders one page. It reads the report kind and customize flag into fields, writes the
        ''' header block, then uses pagecnt and amari to decide whether the page gets detail rows,
        ''' the totals column, or both. It returns meisaiId + 1, the next page index. Without an
        ''' access modifier, this function is Public.
        ''' </summary>
        Function EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal meisaiId As Integer, ByVal common As CmmKomonsakiInfoData, ByVal b16x01 As HtsB16x01Data, ByVal htsBasic As HtsBasicInfoData, ByVal b16x01Meisai As HtsB16x01MeisaiData) As Integer

            ' Either of these two report kinds switches RepShuruiKbn off.
            If info.ReportSyurui = ReportSyurui.編集対象帳票 OrElse info.ReportSyurui = ReportSyurui.総括表 Then
                RepShuruiKbn = False
            End If

            ' info.Customize is assigned to an HtsReportDataHolderData variable, so a non-Nothing
            ' value must convert to that type or the assignment throws.
            If Not IsNothing(info.Customize) Then
                Dim data As HtsReportDataHolderData = info.Customize
                printKbn = data.PrintKbn
            End If

            'B16-01記載
            EditDataSetB16x01(Report, common, b16x01, b16x01Meisai, htsBasic, meisaiId)

            'B16-01の明細（１～４個目）記載
            If pagecnt = meisaiId Then
                ' Last page and an exact multiple of four rows, or no rows at all. Every row was
                ' printed on earlier pages, so this page carries only the totals in slot 04.
                If amari = 0 Then

                    EditDataSetB16x01MeisaiGoukei(Report, b16x01, b16x01Meisai, meisaiId)
                Else

                    ' Last page with a remainder. The one to three leftover rows fill slots 01 to
                    ' 03, and the totals take slot 04, which those rows never reach.
                    EditDataSetB16x01Meisai(Report, htsBasic, b16x01, b16x01Meisai, meisaiId)
                    EditDataSetB16x01MeisaiGoukei(Report, b16x01, b16x01Meisai, meisaiId)
                End If
            Else

                ' Any page before the last. Four detail rows fill slots 01 to 04, and no totals
                ' are printed.
                EditDataSetB16x01Meisai(Report, htsBasic, b16x01, b16x01Meisai, meisaiId)
            End If

            ' Changes only the local ByVal copy; the caller's loop index is not affected.
            meisaiId = meisaiId + 1

            Return meisaiId

        End Function

#End Region

#Region "DataSet変更時処理"

        ''' <summary>
        ''' Gives each of the four typed tables at least one row, so later code can index row 0
        ''' without failing. It then merges the four tables into the output data set. Padding rows
        ''' carry only the office and client ids from UserContext; all other columns keep their
        ''' table defaults.
        ''' </summary>
        Private Sub CheckDataSet(ByVal ds As DataSet, ByVal common As CmmKomonsakiInfoData, ByVal b16x01 As HtsB16x01Data, ByVal htsBasic As HtsBasicInfoData, ByVal b16x01Meisai As HtsB16x01MeisaiData)

            '出力対象の明細データが存在しない場合、空データを作っておく
            If common.M_CmmKomonsakiInfo.Count = 0 Then
                ' Padding row for the office-info table. The same pattern repeats for the
                ' basic-info, header and detail tables below.
                Dim Row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = _
                    common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow

                Row.JimushoID = UserContext.JimushoID
                Row.NaibuID = UserContext.Komonsaki.NaibuID

                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(Row)
            End If

            '出力対象の明細データが存在しない場合、空データを作っておく
            If htsBasic.M_HtsBasicInfo.Count = 0 Then
                Dim Row As HtsBasicInfoData.M_HtsBasicInfoRow = _
                    htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow

                Row.JimushoID = UserContext.JimushoID
                Row.NaibuID = UserContext.Komonsaki.NaibuID

                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(Row)
            End If

            '出力対象の明細データが存在しない場合、空データを作っておく
            If b16x01.M_HtsB16x01.Count = 0 Then
                Dim Row As HtsB16x01Data.M_HtsB16x01Row = _
                    b16x01.M_HtsB16x01.NewM_HtsB16x01Row

                Row.JimushoID = UserContext.JimushoID
                Row.NaibuID = UserContext.Komonsaki.NaibuID

                b16x01.M_HtsB16x01.AddM_HtsB16x01Row(Row)
            End If


            '出力対象の明細データが存在しない場合、空データを作っておく
            If b16x01Meisai.M_HtsB16x01Meisai.Count = 0 Then
                Dim Row As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow = _
                    b16x01Meisai.M_HtsB16x01Meisai.NewM_HtsB16x01MeisaiRow

                Row.JimushoID = UserContext.JimushoID
                Row.NaibuID = UserContext.Komonsaki.NaibuID
                ' The padding detail row gets MeisaiID 0, so on page 0 the E-Tax type list filter
                ' picks up its NTekiyo. It is not printed as a detail row, because OutputEdit
                ' computed the page plan before this row was added.
                Row.MeisaiID = 0

                b16x01Meisai.M_HtsB16x01Meisai.AddM_HtsB16x01MeisaiRow(Row)
            End If

            '物件情報、共通ヘッダー情報をDataTableを追加
            ds.Merge(common.M_CmmKomonsakiInfo)
            ds.Merge(htsBasic.M_HtsBasicInfo)

            'ヘッダー部、合計部（右）をDataTableを追加
            ds.Merge(b16x01.M_HtsB16x01)

            '明細部（１～４個目）をDataTableを追加
            ds.Merge(b16x01Meisai.M_HtsB16x01Meisai)

        End Sub

#End Region

#Region "データセット設定処理"

        ''' <summary>
        ''' Writes the header fields placed on every page: the fiscal period start and end through
        ''' HtsReportCommon.CreateDateString, the client name, and the rounded-up month figure from
        ''' basic-info row 0 (pattern '##', width 2). It then writes the asset-type text; where that
        ''' text goes depends on whether the output is E-Tax.
        ''' </summary>
        Private Sub EditDataSetB16x01(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal b16x01 As HtsB16x01Data, ByVal b16x01Meisai As HtsB16x01MeisaiData, ByVal htsBasic As HtsBasicInfoData, ByVal meisaiId As Integer)


            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            '〇月分
            '－提出用帳票タイトルの設定
            ReportText(report, "WA-B160-010-TUKI-24", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp, "##", 2, False))
            '一括償却資産の明細書（まい数のまとめ箇所）
            If Not ReportCommonInfo.Instance.Etax Then
                '減価償却資産の種類の枚数
                If meisaiId = 0 Then
                    '種類
                    ReportText(report, "WA-SYOUGAKU", b16x01.M_HtsB16x01(0).NTekiyo)
                End If
            Else

                ' Slot ids covered by this page: page 0 covers MeisaiID 0 to 3, and page 2 covers
                ' 8 to 11. The filter uses the MeisaiID column, not row position, so a row is
                ' listed on whichever page its id falls in.
                Dim startmeisaiid As Integer = (meisaiId + 1) * 4 - 4
                Dim endmeisaiid As Integer = (meisaiId + 1) * 4 - 1
                '種類
                Dim reslist As List(Of String) = (From meisaiRow As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow In b16x01Meisai.M_HtsB16x01Meisai
                               Where meisaiRow.MeisaiID >= startmeisaiid AndAlso meisaiRow.MeisaiID <= endmeisaiid
                               Select Jalnorex.Pap05.Framework.Library.NullReplace.NStr(meisaiRow.NTekiyo)).ToList

                ' On page 0 the header's own type text is appended after the detail texts, and all
                ' entries are joined with a full-width space into one field. Later pages show only
                ' their own detail texts. Null texts pass through NStr before joining.
                If meisaiId = 0 Then
                    reslist.Add(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(b16x01.M_HtsB16x01(0).NTekiyo))
                    ReportText(report, "WA-SYOUGAKU-E", String.Join("　", reslist.ToArray))
                Else
                    ReportText(report, "WA-SYOUGAKU-E", String.Join("　", reslist.ToArray))
                End If
            End If

        End Sub

        ''' <summary>
        ''' Prints up to four detail rows of the current page into slots 01 to 04. Rows are taken by
        ''' their position in the detail table, from meisaiId*4 to meisaiId*4+3, cut off at the last
        ''' row. Structure, dates, book values, depreciation rates and carry-over amounts are
        ''' printed only for rows whose InputMethodKbn is False.
        ''' </summary>
        Private Sub EditDataSetB16x01Meisai(ByVal report As EngineBase, ByVal htsBasic As HtsBasicInfoData, ByVal b16x01 As HtsB16x01Data, ByVal b16x01Meisai As HtsB16x01MeisaiData, ByVal meisaiId As Integer)

            '枝番とカウント
            Dim edabanKaunto As Integer = 0

            '償却資産の種類
            Dim strInputMethodKbn As String

            '明細（１～４個目）
            Dim end_meisaiid As Integer
            ' Cuts off the page's last index. With 6 rows on page 1, 1*4+3 = 7 exceeds the last
            ' index 5, so end_meisaiid becomes 5 and only slots 01 and 02 are filled.
            If meisaiId * 4 + 3 <= b16x01Meisai.M_HtsB16x01Meisai.Count - 1 Then
                end_meisaiid = meisaiId * 4 + 3
            Else
                end_meisaiid = b16x01Meisai.M_HtsB16x01Meisai.Count - 1
            End If

            For k As Integer = meisaiId * 4 To end_meisaiid
                ' edabanKaunto restarts at 1 on each call, so slots count within the page: on page
                ' 1, row 4 goes to slot 01.
                edabanKaunto = edabanKaunto + 1

                ' Access is by position; this row's MeisaiID value is not consulted here, unlike
                ' the E-Tax type list.
                Dim b16x01MeisaiRow = b16x01Meisai.M_HtsB16x01Meisai(k)

                ' The flag becomes the string "1" or "0" and is tested further down. "1" skips the
                ' whole second group of fields for this row.
                If b16x01MeisaiRow.InputMethodKbn Then
                    strInputMethodKbn = "1"
                Else
                    strInputMethodKbn = "0"
                End If

                '種類
                ReportText(report, "WE-B160-010-SYURUI-01(" & edabanKaunto.ToString("00") & ")", b16x01MeisaiRow.ShisanShurui)

                '法令により定められている耐用年数
                ReportText(report, "WA-B160-010-TAIYO-06(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NTaiyoNensu, "##", 2, False))

                '取得価額 ６
                ReportText(report, "WA-B160-010-07-S(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NShutokuGakuSoto, "#,###,###,###,###", 19, True))

                '取得価額 ６
                ReportText(report, "WA-B160-010-07(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NShutokuGaku, "#,###,###,###,###", 19, True))

                '圧縮積立金額 7
                ReportText(report, "WA-B160-010-08(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NAsshukuTsumitateGaku, "#,###,###,###,###", 19, True))

                ' The 内 marker is written when the amount is non-zero and explicitly cleared
                ' otherwise, so its field is set for each printed row.
                If b16x01MeisaiRow.SashihikiShutokuGakuUchi <> 0 Then
                    ReportText(report, "SashihikiShutokuGakuUchi_Moji(" & edabanKaunto.ToString("00") & ")", "内")
                Else
                    ReportText(report, "SashihikiShutokuGakuUchi_Moji(" & edabanKaunto.ToString("00") & ")", String.Empty)
                End If
                ReportText(report, "SashihikiShutokuGakuUchi(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NSashihikiShutokuGakuUchi, "#,###,###,###,###", 19, True))

                '差引取得価額 8
                ReportText(report, "WA-B160-010-09(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NSashihikiShutokuGaku, "#,###,###,###,###", 19, True))

                '損金経理額 14
                ReportText(report, "WA-B160-010-13-S(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboSashihikiChoboSoto, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B160-010-13(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboSashihikiChobo, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-16(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboTotal, "#,###,###,###,###", 19, True))

                '償却保証額 21
                ReportText(report, "WA-B160-010-19(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NKyuShokyakukisogaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-21(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NKyuSanshutsuGaku1, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-22(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NKyuZokaGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WR-B160-010-23(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NKyuNormalShokyakuLimit, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-24(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NKyuSanshutsuGaku2, "#,###,###,###,###", 19, True))

                '中段項目
                '償却保証額 21 
                ReportText(report, "WA-B160-010-25(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NShokyakukisogaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-27(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NSanshutsuGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-28(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NZokaGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-29(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NNormalShokyakuLimit, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-30(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NTokiNormalShokyakuLimit, "#,###,###,###,###", 19, True))

                ' TekiyoKbn True prints the fixed provision text into a single field. False prints
                ' the article number, the second article number and the paragraph number into
                ' separate fields, with 条 and 項 labels.
                If b16x01MeisaiRow.TekiyoKbn Then
                    ReportText(report, "TekiyoJoko(" & edabanKaunto.ToString("00") & ")", "附則第67条第3項")
                Else
                    ReportText(report, "TekiyoJo(" & edabanKaunto.ToString("00") & ")", b16x01MeisaiRow.TekiyoJo)
                    ReportText(report, "TekiyoJo_Moji(" & edabanKaunto.ToString("00") & ")", "条")
                    ReportText(report, "TekiyoJo2(" & edabanKaunto.ToString("00") & ")", b16x01MeisaiRow.TekiyoJo2)
                    ReportText(report, "TekiyoKo(" & edabanKaunto.ToString("00") & ")", b16x01MeisaiRow.TekiyoKo)
                    ReportText(report, "TekiyoKo_Moji(" & edabanKaunto.ToString("00") & ")", "項")
                End If

                ' The rate prints as the formatted value followed by "/100", for example 30 gives
                ' "30/100". A zero or negative rate prints nothing.
                If b16x01MeisaiRow.TekiyoJoKoShokyakuRitsu > 0 Then
                    ReportText(report, "WA-B160-010-31-U(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NTekiyoJoKoShokyakuRitsu, "###", 3, False) & "/100")
                End If

                ReportText(report, "WA-B160-010-32-S(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NSpecialShokyakuLimitSoto, "#,###,###,###,###", 19, True))

                ' Both branches fill the same field. The TekiyoKbn branch uses a pattern whose
                ' last digit placeholder is 0 instead of #.
                If b16x01MeisaiRow.TekiyoKbn Then
                    ReportText(report, "WA-B160-010-32(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NSpecialShokyakuLimit, "#,###,###,###,##0", 19, True))
                Else
                    ReportText(report, "WA-B160-010-32(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NSpecialShokyakuLimit, "#,###,###,###,###", 19, True))
                End If

                ' Unlike the SashihikiShutokuGakuUchi marker, this 内 marker is written only when
                ' the amount is non-zero and is not cleared otherwise.
                If b16x01MeisaiRow.ZenkiFusokuGakuUchi <> 0 Then
                    ReportText(report, "ZenkiFusokuGakuUchiMoji(" & edabanKaunto.ToString("00") & ")", "内")
                End If

                ReportText(report, "ZenkiFusokuGakuUchi(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NZenkiFusokuGakuUchi, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-33(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NZenkiFusokuGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-34(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NTokiAllShokyakuLimitTotal, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-35(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NTokiShokyakuGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-36(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NSashihikiShokyakuGakuFusoku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-37(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NSashihikiShokyakuGakuChoka, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-38-S(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChokaZenkiKurikoshiGakuSoto, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-38(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChokaZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-39(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChokaTokiNinyoFusokuGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-40(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChokaTokiNinyoTsumitateGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-41(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChokaYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-42(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NFusokuYokukiKurikoshiFusokuGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-43(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NFusokuTokiRoundGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-44(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NFusokuYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-47(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NMergerSpecialShokyakuFusokuGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-010-BIKO(" & edabanKaunto.ToString("00") & ")", b16x01MeisaiRow.Tekiyo)

                ' Second group of fields, printed only when InputMethodKbn is False.
                If strInputMethodKbn <> "1" Then

                    '種類・構造・用途
                    ReportText(report, "WE-B160-010-KOZO-02(" & edabanKaunto.ToString("00") & ")", b16x01MeisaiRow.ShisanKouzou)

                    '細目
                    ReportText(report, "WE-B160-010-SAIMOKU-03(" & edabanKaunto.ToString("00") & ")", b16x01MeisaiRow.ShisanSaimoku)

                    '事業の用に供した年月 ４
                    If b16x01MeisaiRow.NShutokuDate IsNot Nothing Then
                        ' The full date is printed only when NShutokuDate is not Nothing. A DBNull
                        ' value also passes this test, and CreateDataStringYearMonthDay then
                        ' returns an empty string.
                        ReportText(report, "WR-B160-010-SYMD-04(" & edabanKaunto.ToString("00") & ")", CreateDataStringYearMonthDay(b16x01MeisaiRow.NShutokuDate))
                    End If
                    ' The year and month of NJyogyoDate are written without a guard, because
                    ' CreateDataStringYearMonth turns DBNull into an empty string.
                    ReportText(report, "WA-B160-010-GYM-05(" & edabanKaunto.ToString("00") & ")", CreateDataStringYearMonth(b16x01MeisaiRow.NJyogyoDate))

                    '期首帳簿価額中の圧縮超過積立金額
                    ReportText(report, "WA-B160-010-10(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboKimatsuChobo, "#,###,###,###,###", 19, True))

                    '圧縮超過積立金額の積立て金額 
                    ReportText(report, "WA-B160-010-11(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboKimatsuTsumitate, "#,###,###,###,###", 19, True))

                    '圧縮超過積立金額の取崩し金額
                    ReportText(report, "WA-B160-010-12(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboTsumitateTorikuzushi, "#,###,###,###,###", 19, True))

                    '損金算入限度額
                    ReportText(report, "WA-B160-010-14(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboSonkinKeijo, "#,###,###,###,###", 19, True))

                    ReportText(report, "WA-B160-010-15-S(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboZenkiKurikoshiSoto, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B160-010-15(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NChoboZenkiKurikoshi, "#,###,###,###,###", 19, True))

                    ' Rows are split by a fixed cutoff on JyogyoDate. A null date or a date up to
                    ' the first cutoff takes the old-method branch, and a date from the second
                    ' parsed date onward takes the new-method branch.
                    If b16x01MeisaiRow.IsJyogyoDateNull OrElse b16x01MeisaiRow.JyogyoDate <= Date.Parse("2007/03/31") Then

                        '残存価額 18
                        If 0 < b16x01MeisaiRow.ShutokuGaku Then
                            ' A positive ShutokuGaku selects the pattern that ends in 0. Otherwise
                            ' the pattern made only of # is used.
                            ReportText(report, "WA-B160-010-17(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NZanzonGaku, "#,###,###,###,##0", 19, True))
                        Else
                            ReportText(report, "WA-B160-010-17(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NZanzonGaku, "#,###,###,###,###", 19, True))
                        End If

                        '償却率
                        If b16x01MeisaiRow.KyuSanshutsuGaku2 = 0 Then '20090302 
                            ' The old-method rate is printed only when KyuSanshutsuGaku2 is zero,
                            ' using format 0.000 with width 5.
                            ReportText(report, "WA-B160-010-RITU-20(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NKyuShokyakuRitsu, "0.000", 5, False))
                        End If
                    ElseIf Date.Parse("2007/04/01") <= b16x01MeisaiRow.JyogyoDate Then

                        '償却率
                        If htsBasic.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp < 12 AndAlso NullReplace.NDec(b16x01MeisaiRow.NShokyakuRitsuKakko) <> 0 Then
                            ' The bracketed rate is added only when JigyoNendoTsukiRoundUp from
                            ' basic-info row 0 is under 12 and NShokyakuRitsuKakko is non-zero
                            ' after NDec. For example, a value of 6 with a bracketed rate prints
                            ' "(" + rate + ")" next to the plain rate.
                            ReportText(report, "WA-B160-010-RITU-26-L(" & edabanKaunto.ToString("00") & ")", "(" & HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NShokyakuRitsuKakko, "0.000", 5, False) & ")")
                        End If
                        ReportText(report, "WA-B160-010-RITU-26(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NShokyakuRitsu, "0.000", 5, False))
                    End If

                    '償却限度額（A)
                    ReportText(report, "WA-B160-010-18(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NKyuSashihikiShutoku, "#,###,###,###,###", 19, True))

                    '償却額の不足額のうち前期への繰入額 18
                    ReportText(report, "WA-B160-010-45(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NFusokuYokukiKurikoshiZenkiGaku, "#,###,###,###,###", 19, True))
                    '償却額の不足額のうち当期への繰入額 18
                    ReportText(report, "WA-B160-010-46(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NFusokuYokukiKurikoshiTokiGaku, "#,###,###,###,###", 19, True))

                    '増加償却の割増率
                    If b16x01MeisaiRow.KyuZokaRitsu > 0 Then
                        '増加償却の割増率
                        ReportText(report, "WR-B160-010-22-O(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NKyuZokaRitsu, "###", 3, False) & "/100")
                    End If
                    '増加償却の割増率
                    If b16x01MeisaiRow.ZokaRitsu > 0 Then
                        '増加償却の割増率
                        ReportText(report, "WR-B160-010-28-O(" & edabanKaunto.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01MeisaiRow.NZokaRitsu, "###", 3, False) & "/100")
                    End If
                End If
            Next

            ' For E-Tax output, a fixed text goes to DEN-TEKIYONENDO through report.Text directly,
            ' so no '-S' twin is written. It runs once per call after the loop. Totals-only pages
            ' never call this method, so they skip it.
            If ReportCommonInfo.Instance.Etax Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If
        End Sub

        ''' <summary>
        ''' Prints the totals from header row 0 of b16x01 into slot 04, with a caption in the type
        ''' field. Unlike detail rows, the book-value, carry-over and residual fields are written
        ''' without any condition. No dates, rates or provision texts are printed for the totals.
        ''' </summary>
        Private Sub EditDataSetB16x01MeisaiGoukei(ByVal report As EngineBase, ByVal b16x01 As HtsB16x01Data, ByVal b16x01Meisai As HtsB16x01MeisaiData, ByVal meisaiId As Integer)

            ' Slot 04 is the fourth column. On a page with leftover rows, those rows use only
            ' slots 01 to 03, so the totals do not collide with them.
            Dim cnt = 4

            ' The caption uses full-width spaces to spread the text across the type field.
            ReportText(report, "WE-B160-010-SYURUI-01(" & cnt.ToString("00") & ")", "　 合　　　計　 ")
            '取得価額 ６
            ReportText(report, "WA-B160-010-07-S(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NShutokuGakuSoto, "#,###,###,###,###", 19, True))

            '取得価額 ６
            ReportText(report, "WA-B160-010-07(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NShutokuGaku, "#,###,###,###,###", 19, True))

            '圧縮積立金額 7
            ReportText(report, "WA-B160-010-08(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NAsshukuTsumitateGaku, "#,###,###,###,###", 19, True))
            ' As for detail rows, the 内 marker is set when the amount is non-zero and cleared
            ' otherwise.
            If b16x01.M_HtsB16x01(0).SashihikiShutokuGakuUchi <> 0 Then
                ReportText(report, "SashihikiShutokuGakuUchi_Moji(" & cnt.ToString("00") & ")", "内")
            Else
                ReportText(report, "SashihikiShutokuGakuUchi_Moji(" & cnt.ToString("00") & ")", String.Empty)
            End If
            ReportText(report, "SashihikiShutokuGakuUchi(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NSashihikiShutokuGakuUchi, "#,###,###,###,###", 19, True))

            '差引取得価額 8
            ReportText(report, "WA-B160-010-09(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NSashihikiShutokuGaku, "#,###,###,###,###", 19, True))

            '期首帳簿価額中の圧縮超過積立金額
            ReportText(report, "WA-B160-010-10(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboKimatsuChobo, "#,###,###,###,###", 19, True))

            '圧縮超過積立金額の積立て金額 
            ReportText(report, "WA-B160-010-11(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboKimatsuTsumitate, "#,###,###,###,###", 19, True))

            '圧縮超過積立金額の取崩し金額
            ReportText(report, "WA-B160-010-12(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboTsumitateTorikuzushi, "#,###,###,###,###", 19, True))
            '損金経理額 14
            ReportText(report, "WA-B160-010-13-S(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboSashihikiChoboSoto, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-010-13(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboSashihikiChobo, "#,###,###,###,###", 19, True))
            '損金算入限度額
            ReportText(report, "WA-B160-010-14(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboSonkinKeijo, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-010-15-S(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboZenkiKurikoshiSoto, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-010-15(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboZenkiKurikoshi, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-010-16(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChoboTotal, "#,###,###,###,###", 19, True))

            '残存価額 18
            '中段項目
            ReportText(report, "WA-B160-010-17(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NZanzonGaku, "#,###,###,###,###", 19, True))

            '償却限度額（A)
            ReportText(report, "WA-B160-010-18(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NKyuSashihikiShutoku, "#,###,###,###,###", 19, True))

            '償却保証額 21
            ReportText(report, "WA-B160-010-19(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NKyuShokyakukisogaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-21(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NKyuSanshutsuGaku1, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-22(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NKyuZokaGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WR-B160-010-23(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NKyuNormalShokyakuLimit, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-24(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NKyuSanshutsuGaku2, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-25(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NShokyakukisogaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-27(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NSanshutsuGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-28(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NZokaGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-29(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NNormalShokyakuLimit, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-30(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NTokiNormalShokyakuLimit, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-32-S(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NSpecialShokyakuLimitSoto, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-32(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NSpecialShokyakuLimit, "#,###,###,###,###", 19, True))

            ' This marker is written only for a non-zero amount, the same as in the detail rows.
            If b16x01.M_HtsB16x01(0).ZenkiFusokuGakuUchi <> 0 Then
                ReportText(report, "ZenkiFusokuGakuUchiMoji(" & cnt.ToString("00") & ")", "内")
            End If

            ReportText(report, "ZenkiFusokuGakuUchi(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NZenkiFusokuGakuUchi, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-33(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NZenkiFusokuGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-34(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NTokiAllShokyakuLimitTotal, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-35(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NTokiShokyakuGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-36(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NSashihikiShokyakuGakuFusoku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-37(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NSashihikiShokyakuGakuChoka, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-38-S(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChokaZenkiKurikoshiGakuSoto, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-38(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChokaZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-39(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChokaTokiNinyoFusokuGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-40(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChokaTokiNinyoTsumitateGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-41(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NChokaYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-42(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NFusokuYokukiKurikoshiFusokuGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-43(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NFusokuTokiRoundGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-44(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NFusokuYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))
            ' The two split carry-over amounts, which detail rows print only in their second
            ' group, are always printed here for the totals.
            ReportText(report, "WA-B160-010-45(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NFusokuYokukiKurikoshiZenkiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-010-46(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NFusokuYokukiKurikoshiTokiGaku, "#,###,###,###,###", 19, True))

            ReportText(report, "WA-B160-010-47(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x01.M_HtsB16x01(0).NMergerSpecialShokyakuFusokuGaku, "#,###,###,###,###", 19, True))

        End Sub

        ''' <summary>
        ''' Writes the value to the named object and to the same name with '-S' appended. For
        ''' example, 'WA-B160-010-07(01)' also fills 'WA-B160-010-07(01)-S', and
        ''' 'WA-B160-010-07-S(01)' also fills 'WA-B160-010-07-S(01)-S'.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)

            report.Text(objname, value)
            report.Text(objname & "-S", value)

        End Sub

        ''' <summary>
        ''' Formats a date as era text plus a two-character year and month. For example, year 5,
        ''' month 4 becomes the era followed by " 5年 4月", and era year 1 uses 元 instead of a number.
        ''' DBNull returns an empty string; any other value must convert through CDate.
        ''' </summary>
        Private Function CreateDataStringYearMonth(ByVal dt As Object) As String

            '引数チェック
            If dt Is DBNull.Value Then Return String.Empty

            '結果格納用
            Dim result As String

            'オブジェクト生成
            Dim util As New DateUtil
            Dim japanDate As New JapaneseEra

            ' DateUtil.ToJapaneseEra supplies the era name and the era-based year, month and day.
            ' The JapaneseEra created on the line above is replaced straight away.
            japanDate = util.ToJapaneseEra(CDate(dt))
            util = Nothing

            result = japanDate.Era
            If japanDate.Year = 1 Then
                result = result & "元"
            Else
                ' RSet right-aligns the text in a two-character field, padding on the left with
                ' spaces, so single-digit years keep the same width as two-digit ones.
                result = result + RSet(japanDate.Year.ToString("##"), 2)
            End If
            ' The month uses the same two-character right alignment as the year.
            result &= "年" & RSet(japanDate.Month.ToString("##"), 2) & "月"
            japanDate = Nothing

            Return result

        End Function

        ''' <summary>
        ''' Same conversion as CreateDataStringYearMonth, with a day part added. Being Shared and
        ''' Friend, it can be called from elsewhere in the assembly without an instance. For
        ''' example, era year 12, month 11, day 3 gives the era followed by "12年11月 3日".
        ''' </summary>
        Friend Shared Function CreateDataStringYearMonthDay(ByVal dt As Object) As String

            '引数チェック
            If dt Is DBNull.Value Then Return String.Empty

            'オブジェクト生成
            Dim util As New DateUtil
            Dim japanDate As New JapaneseEra

            japanDate = util.ToJapaneseEra(CDate(dt))

            ' Era year 1 prints as 元年 with no numeric year. Month and day keep the two-character
            ' right alignment.
            If japanDate.Year = 1 Then
                Return japanDate.Era & "元年" & RSet(japanDate.Month.ToString("##"), 2) & "月" & RSet(japanDate.Day.ToString("##"), 2) & "日"
            End If

            Return japanDate.Era & RSet(japanDate.Year.ToString("##"), 2) & "年" & RSet(japanDate.Month.ToString("##"), 2) & "月" & RSet(japanDate.Day.ToString("##"), 2) & "日"

        End Function

#End Region

    End Class

End Namespace
