' Fills the pages of the lease-asset depreciation schedule form "CORHTG40" from four data tables
' carried in the output request. OutputEdit copies those tables into typed datasets and splits the
' detail rows over pages of four slots. It then opens, fills and closes one form per page. On the
' first page it adds placeholder rows to empty tables and picks a layer set, switching to the
' reduced layout when any amount falls outside a fixed range. EditDataSet writes the header text,
' up to four detail rows and, on the last page only, a total row taken from the header table, and
' it returns the next page index that drives the loop. The page split is kept in fields that
' OutputEdit sets before the loop and EditDataSet reads, so EditDataSet depends on OutputEdit
' having set them.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 別表１６の４ リース資産の償却額の計算に関する明細書 単独編集モジュール
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB16x04Edit
        Inherits EditBase
        ''' <summary>
        ''' クラス名
        ''' </summary>
        Private Const ClassName As String = "HtsB16x04Edit"

        ''' <summary>
        ''' 最終ページの明細の余り件数と明細ページ数
        ''' </summary>
        Private amari As Integer = 0
        ''' <summary>
        ''' pagecnt is the index of the last page, not a page count: OutputEdit loops over page
        ''' indexes 0 through pagecnt inclusive, and the page whose index equals pagecnt gets the
        ''' total row. amari is the number of detail rows left for that last page; 0 means that page
        ''' carries the total only.
        ''' </summary>
        Private pagecnt As Integer = 0

        ''' <summary>
        ''' 帳票種類が税理士用・税務署用以外ならTrueを設定
        ''' </summary>
        ''' <remarks></remarks>
        Private RepShuruiKbn As Boolean = True
        ''' <summary>
        ''' 印刷区分
        ''' </summary>
        ''' <remarks></remarks>
        Private printKbn As Boolean = False

        ''' <summary>
        ''' The loop variable i advances only through the value EditDataSet returns, so that call
        ''' must stay inside the loop and keep returning i + 1, or the loop never ends. FormClose
        ''' sits in Finally, so an exception while filling a page still closes that page's form
        ''' before the exception leaves this method.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' Rows of the four named tables in info.Data are merged into these typed datasets.
            ' Each table name must match the table its typed dataset defines for the merge to land
            ' in the typed table that the rest of the class reads.
            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim b16x04 As New HtsB16x04Data
            Dim b16x04Meisai As New HtsB16x04MeisaiData
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            b16x04.Merge(info.Data.Tables("M_HtsB16x04"))
            b16x04Meisai.Merge(info.Data.Tables("M_HtsB16x04Meisai"))
            Dim strLayer As String
            Dim i As Integer = 0
            ' Worked splits at four slots per page. 3 rows give pagecnt 0 and amari 3: one page,
            ' rows in slots 01 to 03 and the total in slot 04. 4 rows give pagecnt 1 and amari 0:
            ' a full detail page, then a total-only page. 6 rows give pagecnt 1 and amari 2: rows
            ' 0 to 3 on page 0, and rows 4 and 5 plus the total on page 1.
            If b16x04Meisai.M_HtsB16x04Meisai.Count <= 3 Then
                ' Up to three rows fit on page 0 together with the total, because the total always
                ' takes slot 04 and three details use only slots 01 to 03.
                pagecnt = 0
                ' For 0 to 3 rows, Mod 4 leaves the count unchanged, so amari equals the row
                ' count. With 0 rows this gives a single total-only page.
                amari = b16x04Meisai.M_HtsB16x04Meisai.Count Mod 4
            Else
                ' Integer division and remainder: 9 rows give 9 \ 4 = 2 and 9 Mod 4 = 1. Pages 0
                ' and 1 then hold four rows each, and page 2 holds row 8 plus the total.
                pagecnt = b16x04Meisai.M_HtsB16x04Meisai.Count \ 4
                amari = b16x04Meisai.M_HtsB16x04Meisai.Count Mod 4
            End If
            ' strLayer is declared outside the loop, so the layer string chosen on page 0 is
            ' reused unchanged on every later page. It stays empty for PdfNotLayer and for any
            ' print kind the Select does not list.
            strLayer = String.Empty
            While i <= pagecnt
                ' Each page index opens its own CORHTG40 form with the same arguments. The
                ' matching FormClose in Finally ends that form before the next index begins.
                Report.FormOpen("CORHTG40", False)
                Try
                    ' The checks run once, on page 0. CheckDataSet must run before
                    ' IsShukushoLayer, because IsOutGakuLengthOther reads row 0 of the header
                    ' table without a count check, and CheckDataSet is what adds that row when the
                    ' table is empty.
                    If i = 0 Then
                        ' A placeholder detail row added here does not change pagecnt or amari,
                        ' which were already computed from a count of 0. Such a report therefore
                        ' prints only the total row and never prints the placeholder as a detail.
                        CheckDataSet(info.Data, common, htsBasic, b16x04, b16x04Meisai)
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.Normal
                                ' Layers B and C are used when any detail or header amount is
                                ' outside the fixed range; otherwise layers A and C are used.
                                If IsShukushoLayer(info.Data, htsBasic, b16x04, b16x04Meisai) Then
                                    ' 縮小レイアウト
                                    strLayer = "B,C"
                                Else
                                    ' 通常レイアウト
                                    strLayer = "A,C"
                                End If
                            ' This case assigns nothing, so LayerSet later receives the empty
                            ' string on every page.
                            Case PrintSyurui.PdfNotLayer
                        End Select
                    End If
                    ' LayerSet, PositionSetting and EditDataSet run in this order on every page,
                    ' after FormOpen and before FormClose.
                    Report.LayerSet(strLayer)
                    ' レイアウト設定
                    PositionSetting(Report, info)
                    ' データセットのデータを設定する。
                    i = EditDataSet(Report, info, i, common, htsBasic, b16x04, b16x04Meisai)
                Finally
                    Report.FormClose()
                End Try
            End While
            ' These disposals run only after the loop completes. An exception from any page leaves
            ' the method through the Finally above before reaching them.
            common.Dispose()
            htsBasic.Dispose()
            b16x04.Dispose()
            b16x04Meisai.Dispose()
        End Sub

#Region " レイヤー設定関連 "

        ''' <summary>
        ''' 縮小レイアウトを使用するか？
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="htsBasic"></param>
        ''' <param name="b16x04"></param>
        ''' <param name="b16x04Meisai"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet, ByVal htsBasic As HtsBasicInfoData, ByVal b16x04 As HtsB16x04Data, ByVal b16x04Meisai As HtsB16x04MeisaiData) As Boolean

            ' Upper bound of the allowed amount range. It is built with the Decimal constructor
            ' from its low, middle and high 32-bit parts, a sign flag and a scale; scale 0 makes
            ' it a whole number.
            Dim balancedChobo As Decimal = New Decimal(-727379969, 232, 0, False, 0)
            ' Lower bound, built the same way but with the sign flag set, so it is negative. The
            ' ds and htsBasic arguments are not consulted; only the two bounds and the two lease
            ' tables decide the layout.
            Dim minusChobo As Decimal = New Decimal(1215752191, 23, 0, True, 0)

            ' 範囲外の金額があれば縮小レイアウトを使用する
            Return IsOutGakuLengthOther(balancedChobo, minusChobo, b16x04, b16x04Meisai)

        End Function

        ''' <summary>
        ''' 指定した範囲外の値が設定されているか調査
        ''' </summary>
        ''' <param name="limitMaxVal">上限値</param>
        ''' <param name="limitMinVal">下限値</param>
        ''' <param name="b16x04">別表16の4データ</param>
        ''' <param name="b16x04Meisai">別表16の4明細データ</param>
        ''' <returns>true:範囲外あり false:範囲外なし</returns>
        ''' <remarks></remarks>
        Private Function IsOutGakuLengthOther(ByVal limitMaxVal _
                                     As Decimal, ByVal limitMinVal As Decimal, ByVal b16x04 _
                                     As HtsB16x04Data, ByVal b16x04Meisai As HtsB16x04MeisaiData) As Boolean

            ' Scans every detail row and then row 0 of the header table, returning True at the
            ' first amount outside the bounds. Both comparisons are strict, so an amount exactly
            ' equal to either bound counts as in range. The same field list appears in both loops;
            ' keep them matched so the header and the details are judged alike.
            With b16x04Meisai
                ' With no detail rows this loop body never runs, and the header row alone decides
                ' the result.
                For i = 0 To b16x04Meisai.M_HtsB16x04Meisai.Count - 1

                    ' 国外リース資産　取得金額（損金経理)
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseShutokuGakuSoto OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseShutokuGakuSoto < limitMinVal Then
                        ' The first out-of-range amount ends the whole scan; later fields, later
                        ' rows and the header row are not examined.
                        Return True
                    End If

                    ' 国外リース資産　取得金額（決算調整)
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseShutokuGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseShutokuGaku < limitMinVal Then
                        Return True
                    End If

                    ' 国外リース資産　圧縮積立金額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseAsshukuTsumitateGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseAsshukuTsumitateGaku < limitMinVal Then
                        Return True
                    End If

                    ' 国外リース資産　差引取得控除金額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseSashihikiShutokuGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseSashihikiShutokuGaku < limitMinVal Then
                        Return True
                    End If

                    ' 国外リース資産　見積残存価額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseMitumoriZanzonGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseMitumoriZanzonGaku < limitMinVal Then
                        Return True
                    End If

                    ' 国外リース資産　賞却基礎価額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseCalcBaseGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuKokugaiLeaseCalcBaseGaku < limitMinVal Then
                        Return True
                    End If


                    ' 国内リース資産　取得価額（損金経理)
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseShutokuGakuSoto OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseShutokuGakuSoto < limitMinVal Then
                        ' The domestic-lease fields are checked against the same two bounds as the
                        ' foreign-lease fields, with no separate limits per field group.
                        Return True
                    End If

                    ' 国内リース資産　取得価額（決算調整)
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseShutokuGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseShutokuGaku < limitMinVal Then
                        Return True
                    End If

                    ' 国内リース資産　事業（業務）年度損金算入額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseJigyoNendoSonkinGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseJigyoNendoSonkinGaku < limitMinVal Then
                        Return True
                    End If

                    ' 国内リース資産　差引取得価額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseSashihikiShutokuGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseSashihikiShutokuGaku < limitMinVal Then
                        Return True
                    End If

                    ' 国内リース資産　残価保証額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseZankaHoshoGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseZankaHoshoGaku < limitMinVal Then
                        Return True
                    End If

                    ' 国内リース資産　賞却基礎価額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseCalcBaseGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).KyuLeaseCalcBaseGaku < limitMinVal Then
                        Return True
                    End If


                    ' リース資産　取得金額（損金経理)
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).LeaseShutokuGakuSoto OrElse b16x04Meisai.M_HtsB16x04Meisai(i).LeaseShutokuGakuSoto < limitMinVal Then
                        ' Current-lease amounts follow; the residual value estimate checked for
                        ' foreign leases has no counterpart in this group.
                        Return True
                    End If

                    ' リース資産　取得金額（決算調整)
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).LeaseShutokuGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).LeaseShutokuGaku < limitMinVal Then
                        Return True
                    End If

                    ' リース資産　残価保証額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).LeaseZankaHoshoGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).LeaseZankaHoshoGaku < limitMinVal Then
                        Return True
                    End If

                    ' リース資産　賞却基礎価額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).LeaseCalcBaseGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).LeaseCalcBaseGaku < limitMinVal Then
                        Return True
                    End If

                    ' 帳簿　期末帳簿価額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChoboKimatsuChobo OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChoboKimatsuChobo < limitMinVal Then
                        ' Book-value checks cover year-end book value, year-end reserve and
                        ' reserve drawdown, even though the detail writer prints those three only
                        ' for rows whose InputMethodKbn is False.
                        Return True
                    End If

                    ' 帳簿　期末積立金額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChoboKimatsuTsumitate OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChoboKimatsuTsumitate < limitMinVal Then
                        Return True
                    End If

                    ' 帳簿　積立金取崩額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChoboTsumitateTorikuzushi OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChoboTsumitateTorikuzushi < limitMinVal Then
                        Return True
                    End If

                    ' 帳簿　差引帳簿価額（損金経理）
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChoboSashihikiChoboSoto OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChoboSashihikiChoboSoto < limitMinVal Then
                        Return True
                    End If

                    ' 帳簿　差引帳簿価額（決算調整）
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChoboSashihikiChobo OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChoboSashihikiChobo < limitMinVal Then
                        Return True
                    End If

                    ' 当期普通償却限度額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).TokiNormalShokyakuLimit OrElse b16x04Meisai.M_HtsB16x04Meisai(i).TokiNormalShokyakuLimit < limitMinVal Then
                        Return True
                    End If

                    ' 当期償却額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).TokiShokyakuGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).TokiShokyakuGaku < limitMinVal Then
                        Return True
                    End If

                    ' 差引償却不足額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).SashihikiShokyakuGakuFusoku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).SashihikiShokyakuGakuFusoku < limitMinVal Then
                        ' The shortfall and the excess of depreciation are bounded separately, so
                        ' a large value in either one alone selects the reduced layout.
                        Return True
                    End If

                    ' 差引償却超過額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).SashihikiShokyakuGakuChoka OrElse b16x04Meisai.M_HtsB16x04Meisai(i).SashihikiShokyakuGakuChoka < limitMinVal Then
                        Return True
                    End If

                    ' 被計上　前期繰越額（損金経理）
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChokaZenkiKurikoshiGakuSoto OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChokaZenkiKurikoshiGakuSoto < limitMinVal Then
                        Return True
                    End If

                    ' 被計上　前期繰越額（決算調整）
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChokaZenkiKurikoshiGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChokaZenkiKurikoshiGaku < limitMinVal Then
                        Return True
                    End If

                    ' 被計上　当期計上不足額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChokaTokiNinyoFusokuGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChokaTokiNinyoFusokuGaku < limitMinVal Then
                        Return True
                    End If

                    ' 被計上　当期取崩額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChokaTokiNinyoTsumitateGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChokaTokiNinyoTsumitateGaku < limitMinVal Then
                        Return True
                    End If

                    ' 被計上　差引翌期繰越額
                    If limitMaxVal < b16x04Meisai.M_HtsB16x04Meisai(i).ChokaYokukiKurikoshiGaku OrElse b16x04Meisai.M_HtsB16x04Meisai(i).ChokaYokukiKurikoshiGaku < limitMinVal Then
                        Return True
                    End If

                Next i

            End With

            ' Row 0 is read without a count check. On the OutputEdit path this is safe only
            ' because CheckDataSet has already added a row to an empty header table.
            With b16x04.M_HtsB16x04(0)

                ' 国外リース資産　取得金額（損金経理)
                If limitMaxVal < .KyuKokugaiLeaseShutokuGakuSoto OrElse .KyuKokugaiLeaseShutokuGakuSoto < limitMinVal Then
                    ' A header amount out of range selects the reduced layout even when every
                    ' detail row is in range, because the total row printed from this header row
                    ' shares the same field widths.
                    Return True
                End If

                ' 国外リース資産　取得金額（決算調整)
                If limitMaxVal < .KyuKokugaiLeaseShutokuGaku OrElse .KyuKokugaiLeaseShutokuGaku < limitMinVal Then
                    Return True
                End If

                ' 国外リース資産　圧縮積立金額
                If limitMaxVal < .KyuKokugaiLeaseAsshukuTsumitateGaku OrElse .KyuKokugaiLeaseAsshukuTsumitateGaku < limitMinVal Then
                    Return True
                End If

                ' 国外リース資産　差引取得控除金額
                If limitMaxVal < .KyuKokugaiLeaseSashihikiShutokuGaku OrElse .KyuKokugaiLeaseSashihikiShutokuGaku < limitMinVal Then
                    Return True
                End If

                ' 国外リース資産　見積残存価額
                If limitMaxVal < .KyuKokugaiLeaseMitumoriZanzonGaku OrElse .KyuKokugaiLeaseMitumoriZanzonGaku < limitMinVal Then
                    Return True
                End If

                ' 国外リース資産　賞却基礎価額
                If limitMaxVal < .KyuKokugaiLeaseCalcBaseGaku OrElse .KyuKokugaiLeaseCalcBaseGaku < limitMinVal Then
                    Return True
                End If


                ' 国内リース資産　取得価額（損金経理)
                If limitMaxVal < .KyuLeaseShutokuGakuSoto OrElse .KyuLeaseShutokuGakuSoto < limitMinVal Then
                    ' The header's domestic-lease totals use the same bounds as the detail rows
                    ' above.
                    Return True
                End If

                ' 国内リース資産　取得価額（決算調整)
                If limitMaxVal < .KyuLeaseShutokuGaku OrElse .KyuLeaseShutokuGaku < limitMinVal Then
                    Return True
                End If

                ' 国内リース資産　事業（業務）年度損金算入額
                If limitMaxVal < .KyuLeaseJigyoNendoSonkinGaku OrElse .KyuLeaseJigyoNendoSonkinGaku < limitMinVal Then
                    Return True
                End If

                ' 国内リース資産　差引取得価額
                If limitMaxVal < .KyuLeaseSashihikiShutokuGaku OrElse .KyuLeaseSashihikiShutokuGaku < limitMinVal Then
                    Return True
                End If

                ' 国内リース資産　残価保証額
                If limitMaxVal < .KyuLeaseZankaHoshoGaku OrElse .KyuLeaseZankaHoshoGaku < limitMinVal Then
                    Return True
                End If

                ' 国内リース資産　賞却基礎価額
                If limitMaxVal < .KyuLeaseCalcBaseGaku OrElse .KyuLeaseCalcBaseGaku < limitMinVal Then
                    Return True
                End If


                ' リース資産　取得金額（損金経理)
                If limitMaxVal < .LeaseShutokuGakuSoto OrElse .LeaseShutokuGakuSoto < limitMinVal Then
                    Return True
                End If

                ' リース資産　取得金額（決算調整)
                If limitMaxVal < .LeaseShutokuGaku OrElse .LeaseShutokuGaku < limitMinVal Then
                    Return True
                End If

                ' リース資産　残価保証額
                If limitMaxVal < .LeaseZankaHoshoGaku OrElse .LeaseZankaHoshoGaku < limitMinVal Then
                    Return True
                End If

                ' リース資産　賞却基礎価額
                If limitMaxVal < .LeaseCalcBaseGaku OrElse .LeaseCalcBaseGaku < limitMinVal Then
                    Return True
                End If

                ' 帳簿　期末帳簿価額
                If limitMaxVal < .ChoboKimatsuChobo OrElse .ChoboKimatsuChobo < limitMinVal Then
                    Return True
                End If

                ' 帳簿　期末積立金額
                If limitMaxVal < .ChoboKimatsuTsumitate OrElse .ChoboKimatsuTsumitate < limitMinVal Then
                    Return True
                End If

                ' 帳簿　積立金取崩額
                If limitMaxVal < .ChoboTsumitateTorikuzushi OrElse .ChoboTsumitateTorikuzushi < limitMinVal Then
                    Return True
                End If

                ' 帳簿　差引帳簿価額（損金経理）
                If limitMaxVal < .ChoboSashihikiChoboSoto OrElse .ChoboSashihikiChoboSoto < limitMinVal Then
                    Return True
                End If

                ' 帳簿　差引帳簿価額（決算調整）
                If limitMaxVal < .ChoboSashihikiChobo OrElse .ChoboSashihikiChobo < limitMinVal Then
                    Return True
                End If

                ' 当期普通償却限度額
                If limitMaxVal < .TokiNormalShokyakuLimit OrElse .TokiNormalShokyakuLimit < limitMinVal Then
                    Return True
                End If

                ' 当期償却額
                If limitMaxVal < .TokiShokyakuGaku OrElse .TokiShokyakuGaku < limitMinVal Then
                    Return True
                End If

                ' 差引償却不足額
                If limitMaxVal < .SashihikiShokyakuGakuFusoku OrElse .SashihikiShokyakuGakuFusoku < limitMinVal Then
                    Return True
                End If

                ' 差引償却超過額
                If limitMaxVal < .SashihikiShokyakuGakuChoka OrElse .SashihikiShokyakuGakuChoka < limitMinVal Then
                    Return True
                End If

                ' 被計上　前期繰越額（損金経理）
                If limitMaxVal < .ChokaZenkiKurikoshiGakuSoto OrElse .ChokaZenkiKurikoshiGakuSoto < limitMinVal Then
                    Return True
                End If

                ' 被計上　前期繰越額（決算調整）
                If limitMaxVal < .ChokaZenkiKurikoshiGaku OrElse .ChokaZenkiKurikoshiGaku < limitMinVal Then
                    Return True
                End If

                ' 被計上　当期計上不足額
                If limitMaxVal < .ChokaTokiNinyoFusokuGaku OrElse .ChokaTokiNinyoFusokuGaku < limitMinVal Then
                    Return True
                End If

                ' 被計上　当期取崩額
                If limitMaxVal < .ChokaTokiNinyoTsumitateGaku OrElse .ChokaTokiNinyoTsumitateGaku < limitMinVal Then
                    Return True
                End If

                ' 被計上　差引翌期繰越額
                If limitMaxVal < .ChokaYokukiKurikoshiGaku OrElse .ChokaYokukiKurikoshiGaku < limitMinVal Then
                    Return True
                End If
            End With

            ' Reached only when every detail row and the header row pass all the checks, which
            ' makes OutputEdit choose layers A and C.
            Return False

        End Function

#End Region

        ''' <summary>
        ''' データセットのデータを設定する。
        ''' </summary>
        ''' <param name="Report"></param>
        ''' <param name="info"></param>
        ''' <param name="meisaiMaisu"></param>
        ''' <param name="common"></param>
        ''' <param name="htsBasic"></param>
        ''' <param name="b16x04"></param>
        ''' <param name="b16x04Meisai"></param>
        Public Function EditDataSet(ByVal Report As EngineBase _
                                   , ByVal info As OutputInfoItem _
                                   , ByVal meisaiMaisu As Integer _
                                   , ByVal common As CmmKomonsakiInfoData _
                                   , ByVal htsBasic As HtsBasicInfoData _
                                   , ByVal b16x04 As HtsB16x04Data _
                                   , ByVal b16x04Meisai As HtsB16x04MeisaiData) As Integer
            ' A report kind of Zeirishi or TaxClothes clears RepShuruiKbn. Nothing here sets it
            ' back to True, so once cleared it stays False for later calls on this instance,
            ' whatever their report kind.
            If info.ReportSyurui = ReportSyurui.Zeirishi OrElse info.ReportSyurui = ReportSyurui.TaxClothes Then
                RepShuruiKbn = False
            End If
            ' When info.Customize is Nothing, printKbn keeps whatever value it already had.
            ' Otherwise CType requires the object to be an HtsReportDataHolderData, and any other
            ' type raises InvalidCastException.
            If Not IsNothing(info.Customize) Then
                Dim DataHolder As HtsReportDataHolderData = CType(info.Customize, HtsReportDataHolderData)
                ' printKbn is copied on every page because EditDataSet runs once per page index.
                printKbn = DataHolder.PrintKbn
            End If

            '別表16の4
            EditDataSetB16x04(Report, common, htsBasic, b16x04, meisaiMaisu)
            '別表16の4_明細
            If pagecnt = meisaiMaisu Then
                ' On the last page, amari 0 means every row was already printed on earlier full
                ' pages, or there were none, so only the total goes in slot 04. Otherwise the
                ' remaining 1 to 3 rows fill slots 01 upward, and the total still goes in slot 04
                ' without overlapping them.
                If amari = 0 Then
                    '合計行のみ
                    EditDataSetB16x04MeisaiGoukei(Report, b16x04, b16x04Meisai)
                Else
                    '明細と合計行
                    EditDataSetB16x04Meisai(Report, htsBasic, b16x04, b16x04Meisai, meisaiMaisu)
                    ' The total is written after the remaining details. The detail writer uses at
                    ' most slots 01 to 03 on this page, so slot 04 holds only total values.
                    EditDataSetB16x04MeisaiGoukei(Report, b16x04, b16x04Meisai)
                End If
            Else
                '明細行のみ
                EditDataSetB16x04Meisai(Report, htsBasic, b16x04, b16x04Meisai, meisaiMaisu)
            End If
            ' The incremented index goes back to OutputEdit, whose loop stops once the index
            ' passes pagecnt. With pagecnt 1, the call for index 0 returns 1, the call for index 1
            ' returns 2, and the loop ends.
            meisaiMaisu += 1
            ' The returned value is the only way the OutputEdit loop advances.
            Return meisaiMaisu
        End Function

        ''' <summary>
        ''' データセットのデータをチェックする
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="common">共通情報Row</param>
        ''' <param name="htsBasic">HTS採用：基本情報Row</param>
        ''' <param name="b16x04">別表16の4Row</param>
        ''' <param name="b16x04Meisai">別表16の4_明細Row</param>
        ''' <remarks></remarks>
        Private Sub CheckDataSet(ByVal ds As DataSet _
                            , ByVal common As CmmKomonsakiInfoData _
                            , ByVal htsBasic As HtsBasicInfoData _
                            , ByVal b16x04 As HtsB16x04Data _
                            , ByVal b16x04Meisai As HtsB16x04MeisaiData _
                           )
            'マスタがない場合に新規行を追加
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                ' Each of the four tables gets one new row when it is empty, stamped with
                ' JimushoID and NaibuID from UserContext. This lets later code read row 0 and lets
                ' the form print for a client with no saved data. Tables that already have rows
                ' are left untouched.
                Dim cmmrow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                cmmrow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                cmmrow.JimushoID = UserContext.JimushoID
                cmmrow.NaibuID = UserContext.Komonsaki.NaibuID
                ' The row is added to the typed table itself, so later reads of common in this
                ' call see it at index 0.
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(cmmrow)
            End If
            'マスタがない場合に新規行を追加
            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                Dim hbasicrow As HtsBasicInfoData.M_HtsBasicInfoRow
                hbasicrow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                hbasicrow.JimushoID = UserContext.JimushoID
                hbasicrow.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(hbasicrow)
            End If

            'マスタがない場合に新規行を追加
            If 0 = b16x04.M_HtsB16x04.Count Then
                Dim b16x04rowH As HtsB16x04Data.M_HtsB16x04Row
                b16x04rowH = b16x04.M_HtsB16x04.NewM_HtsB16x04Row()
                b16x04rowH.JimushoID = UserContext.JimushoID
                b16x04rowH.NaibuID = UserContext.Komonsaki.NaibuID
                ' This placeholder is the row that IsOutGakuLengthOther, EditDataSetB16x04 and
                ' EditDataSetB16x04MeisaiGoukei read at index 0 when no header data exists.
                b16x04.M_HtsB16x04.AddM_HtsB16x04Row(b16x04rowH)
            End If

            If 0 = b16x04Meisai.M_HtsB16x04Meisai.Count Then
                Dim b16x04rowM As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow
                b16x04rowM = b16x04Meisai.M_HtsB16x04Meisai.NewM_HtsB16x04MeisaiRow()
                b16x04rowM.JimushoID = UserContext.JimushoID
                b16x04rowM.NaibuID = UserContext.Komonsaki.NaibuID
                ' Only the detail placeholder gets a MeisaiID, and it is set to 0.
                b16x04rowM.MeisaiID = 0
                b16x04Meisai.M_HtsB16x04Meisai.AddM_HtsB16x04MeisaiRow(b16x04rowM)
            End If
            ' All four tables, including any placeholder rows, are merged back into info.Data, so
            ' later readers of info.Data after page 0 see the same rows these datasets hold.
            ds.Merge(common.M_CmmKomonsakiInfo)
            ds.Merge(htsBasic.M_HtsBasicInfo)
            ds.Merge(b16x04.M_HtsB16x04)
            ds.Merge(b16x04Meisai.M_HtsB16x04Meisai)
        End Sub

        ''' <summary>
        ''' データセットのデータを設定する。（別表16の4）
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="common"></param>
        ''' <param name="htsBasic"></param>
        ''' <param name="b16x04"></param>
        ''' <param name="meisaiMaisu"></param>
        Private Sub EditDataSetB16x04(ByVal report As EngineBase _
                                 , ByVal common As CmmKomonsakiInfoData _
                                 , ByVal htsBasic As HtsBasicInfoData _
                                 , ByVal b16x04 As HtsB16x04Data _
                                 , ByVal meisaiMaisu As Integer)
            '事業年度
            ReportText(report, "JigyoNendoFrom", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ' These header fields are written on every page. The fiscal period bounds come from
            ' UserContext.Komonsaki and are formatted by CreateDateString with both flags False,
            ' and the client name follows. All of them go through ReportText, so each also fills
            ' its "-S" field.
            ReportText(report, "JigyoNendoTo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))

            '事業所名
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            '摘要
            If meisaiMaisu = 0 Then
                ' The remark from header row 0 goes on page 0 only. With e-Tax set it goes to
                ' TekiyoTextEtax instead of TekiyoText, so exactly one of the two fields is
                ' filled.
                If Not ReportCommonInfo.Instance.Etax Then
                    ReportText(report, "TekiyoText", b16x04.M_HtsB16x04(0).NTekiyo)
                Else
                    ReportText(report, "TekiyoTextEtax", b16x04.M_HtsB16x04(0).NTekiyo)
                End If
            End If
        End Sub

        ''' <summary>
        ''' データセットのデータを設定する。（別表16の4の明細）
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="htsBasic"></param>
        ''' <param name="b16x04"></param>
        ''' <param name="b16x04Meisai"></param>
        ''' <param name="meisaiMaisu"></param>
        Private Sub EditDataSetB16x04Meisai(ByVal report As EngineBase _
                                   , ByVal htsBasic As HtsBasicInfoData _
                                   , ByVal b16x04 As HtsB16x04Data _
                                   , ByVal b16x04Meisai As HtsB16x04MeisaiData _
                                   , ByVal meisaiMaisu As Integer)
            ' tmp is the 1-based slot number on the page. It is formatted as two digits to build
            ' field names such as ShuruiName(01) through ShuruiName(04), and it advances once per
            ' row whatever the row's index in the table.
            Dim tmp As Integer = 0
            Dim kbnVal As String
            Dim rowmeisai1 As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow
            ' The page index times four gives the page's first detail row; page 2 starts at row 8.
            Dim meisaistart As Integer = meisaiMaisu * 4
            Dim meisaiend As Integer
            ' The last row is clamped to the table's final index. With 6 rows on page 1, start is
            ' 4 and start + 3 = 7 is past index 5, so rows 4 and 5 go to slots 01 and 02.
            If meisaistart + 3 <= b16x04Meisai.M_HtsB16x04Meisai.Count - 1 Then
                meisaiend = meisaistart + 3
            Else
                meisaiend = b16x04Meisai.M_HtsB16x04Meisai.Count - 1
            End If

            ' Slots after the last printed row are not written at all on this page.
            For j As Integer = meisaistart To meisaiend

                ' Incrementing before the writes makes the first row of the page use slot 01
                ' rather than 00.
                tmp = tmp + 1

                '種類
                rowmeisai1 = b16x04Meisai.M_HtsB16x04Meisai(j)

                ' When InputMethodKbn is True, kbnVal is "1", and the structure, category, dates,
                ' residual values, book values and lease periods are skipped for this row. When it
                ' is False they are printed.
                If rowmeisai1.InputMethodKbn Then
                    kbnVal = "1"
                Else
                    kbnVal = "0"
                End If

                '明細の種類
                ReportText(report, "ShuruiName(" + tmp.ToString("00") + ")", rowmeisai1.NShisanShurui)

                ' 国外リース資産 内容
                ReportText(report, "KokugaiShutokuGakuSoto(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuKokugaiLeaseShutokuGakuSoto, "#,###,###,###,###", 19, True))
                ' Amounts go through NRSetFormat with the grouping pattern, width 19 and True.
                ' Every detail amount uses these arguments, except the two residual guarantee
                ' fields that LeaseKbn switches.
                ReportText(report, "KokugaiShutokuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuKokugaiLeaseShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KokugaiTsumitateGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuKokugaiLeaseAsshukuTsumitateGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KokugaiSashihikiShutokuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuKokugaiLeaseSashihikiShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KokugaiShokyakuKisoGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuKokugaiLeaseCalcBaseGaku, "#,###,###,###,###", 19, True))

                '国内リース資産 内容
                If Not rowmeisai1.IsKyuLeaseJigyoNendoFromNull Then
                    ' A date is written only when its column is not DBNull. Reading a null column
                    ' through a typed-row property throws, and a null date leaves the slot's field
                    ' unwritten.
                    ReportText(report, "KyuJigyoNendoFromDate(" + tmp.ToString("00") + ")", HtsReportCommon.CreateDateString(rowmeisai1.KyuLeaseJigyoNendoFrom, False, False))
                End If
                If Not rowmeisai1.IsKyuLeaseJigyoNendoToNull Then
                    ' The period end is checked separately, so a row with only one bound set
                    ' prints just that bound.
                    ReportText(report, "KyuJigyoNendoToDate(" + tmp.ToString("00") + ")", HtsReportCommon.CreateDateString(rowmeisai1.KyuLeaseJigyoNendoTo, False, False))
                End If
                ReportText(report, "KyuShutokuGakuSoto(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuLeaseShutokuGakuSoto, "#,###,###,###,###", 19, True))
                ReportText(report, "KyuShutokuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuLeaseShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KyuSonkinSannyuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuLeaseJigyoNendoSonkinGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KyuSashihikiShutokuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuLeaseSashihikiShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KyuShokyakuKisoGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuLeaseCalcBaseGaku, "#,###,###,###,###", 19, True))

                ' リース資産 内容
                ReportText(report, "LeaseShutokuGakuSoto(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NLeaseShutokuGakuSoto, "#,###,###,###,###", 19, True))
                ReportText(report, "LeaseShutokuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NLeaseShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "LeaseShokyakuKisoGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NLeaseCalcBaseGaku, "#,###,###,###,###", 19, True))

                '帳簿価額
                ReportText(report, "SashihikiChoboGakuSoto(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChoboSashihikiChoboSoto, "#,###,###,###,###", 19, True))
                ' Only the two adjusted book values are printed for every row; the year-end value,
                ' reserve and drawdown come later, under the kbnVal condition.
                ReportText(report, "SashihikiChoboGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChoboSashihikiChobo, "#,###,###,###,###", 19, True))

                '償却額
                ReportText(report, "TokiFutsuGendoGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NTokiNormalShokyakuLimit, "#,###,###,###,###", 19, True))
                ' The four depreciation amounts are written whether or not the row uses the input
                ' method flag.
                ReportText(report, "TokiShokyakuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NTokiShokyakuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiFusokuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NSashihikiShokyakuGakuFusoku, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiChokaGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NSashihikiShokyakuGakuChoka, "#,###,###,###,###", 19, True))

                '償却超過額の計算
                ReportText(report, "ZenkiKurikoshiGakuSoto(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChokaZenkiKurikoshiGakuSoto, "#,###,###,###,###", 19, True))
                ' The excess-depreciation carry amounts run from the prior-period carryforward to
                ' the next-period carryforward in the same order as the header checks.
                ReportText(report, "ZenkiKurikoshiGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChokaZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "ShokyakuFusokuGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChokaTokiNinyoFusokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "TsumitateTorikuzushiGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChokaTokiNinyoTsumitateGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiYokukiGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChokaYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

                ' 備考
                ReportText(report, "BikoText(" + tmp.ToString("00") + ")", rowmeisai1.NTekiyo)

                ' When kbnVal is not "1", the extra per-row fields are printed. On the last page,
                ' the total writer fills several of these same field names for slot 04 from the
                ' header row.
                If kbnVal <> "1" Then

                    ' 明細の構造
                    ReportText(report, "KozoName(" + tmp.ToString("00") + ")", rowmeisai1.ShisanKouzou)

                    '明細の細目
                    ReportText(report, "SaimokuName(" + tmp.ToString("00") + ")", rowmeisai1.ShisanSaimoku)

                    '契約年月日
                    If Not rowmeisai1.IsKeiyakuDateNull Then
                        ' The contract date is shown as era year, month and day. The year and
                        ' month format for TaishakuJyogyoDate below drops the day.
                        ReportText(report, "KeiyakuDate(" + tmp.ToString("00") + ")", CreateDataStringYearMonthDay(rowmeisai1.KeiyakuDate))
                    End If

                    '事業供用年月
                    If Not rowmeisai1.IsTaishakuJyogyoDateNull Then
                        ' CreateDataStringYearMonth receives the raw column value; the IsNull
                        ' check above is what keeps DBNull from reaching its CDate call.
                        ReportText(report, "JigyoKyoyoDate(" + tmp.ToString("00") + ")", CreateDataStringYearMonth(rowmeisai1.TaishakuJyogyoDate))
                    End If

                    ' 国外リース資産 見積残存価額
                    ReportText(report, "KokugaiZanzonGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuKokugaiLeaseMitumoriZanzonGaku, "#,###,###,###,###", 19, True))

                    ' 国内リース資産 残価保証額
                    If rowmeisai1.LeaseKbn = "1" Then
                        ' LeaseKbn "1" prints the plain KyuLeaseZankaHoshoGaku with a pattern
                        ' ending in "0"; any other value prints the N-prefixed property with the
                        ' all-"#" pattern.
                        ReportText(report, "KyuZankaHoshoGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.KyuLeaseZankaHoshoGaku, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "KyuZankaHoshoGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NKyuLeaseZankaHoshoGaku, "#,###,###,###,###", 19, True))
                    End If

                    ' リース資産 残価保証額
                    If rowmeisai1.LeaseKbn = "2" Then
                        ' LeaseKbn "2" makes the same switch for LeaseZankaHoshoGaku. Since
                        ' LeaseKbn holds one value, at most one of the two residual guarantee
                        ' fields in a row uses the "0"-ending pattern.
                        ReportText(report, "LeaseZankaHoshoGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.LeaseZankaHoshoGaku, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "LeaseZankaHoshoGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NLeaseZankaHoshoGaku, "#,###,###,###,###", 19, True))
                    End If

                    ' 帳簿価額
                    ReportText(report, "KimatsuChoboGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChoboKimatsuChobo, "#,###,###,###,###", 19, True))
                    ' The year-end reserve and the drawdown for the period follow the year-end
                    ' book value, all with the standard amount formatting.
                    ReportText(report, "KimatsuTsumitateGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChoboKimatsuTsumitate, "#,###,###,###,###", 19, True))
                    ReportText(report, "KichuTorikuzushiGaku(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NChoboTsumitateTorikuzushi, "#,###,###,###,###", 19, True))

                    ' リース期間の計算
                    ReportText(report, "KyuKikanTsukisu(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NLeasePeriod1, "###", 3, False))
                    ' Month counts use pattern "###", width 3 and False, instead of the 19-wide
                    ' amount formatting.
                    ReportText(report, "ToatlTsukisu(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NLeasePeriod2, "###", 3, False))
                    ' The current-period month count is the last field of the row.
                    ReportText(report, "TokiTsukisu(" + tmp.ToString("00") + ")", HtsReportCommon.NRSetFormat(rowmeisai1.NTokiLeasePeriod, "###", 3, False))

                End If

            Next
            ' With e-Tax set, a fixed text is written to DEN-TEKIYONENDO through report.Text
            ' directly, so no "-S" counterpart is filled. This runs once per call, after the rows,
            ' and only on pages that print detail rows; a total-only page does not get it.
            If ReportCommonInfo.Instance.Etax Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If
        End Sub

        ''' <summary>
        ''' データセットのデータを設定する。（別表16の4の明細の合計行）
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="b16x04"></param>
        ''' <param name="b16x04Meisai"></param>
        Private Sub EditDataSetB16x04MeisaiGoukei(ByVal report As EngineBase _
                                    , ByVal b16x04 As HtsB16x04Data _
                                    , ByVal b16x04Meisai As HtsB16x04MeisaiData)
            ' The total row always uses slot 04, the last slot of a page. Its amounts come
            ' straight from header row 0 and are not summed from the detail rows here.
            Dim beppyo16x04Meisai As Integer = 4


            ' Every value below is read from .M_HtsB16x04(0), which exists on this path because
            ' CheckDataSet runs on page 0.
            With b16x04
                '種類
                ReportText(report, "ShuruiName(" + beppyo16x04Meisai.ToString("00") + ")", "　 合　　　計　 ")

                ' 国外リース資産 内容
                ReportText(report, "KokugaiShutokuGakuSoto(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuKokugaiLeaseShutokuGakuSoto, "#,###,###,###,###", 19, True))
                ' Each total amount uses the same NRSetFormat arguments as the matching detail
                ' amount, so totals and details line up at the same width.
                ReportText(report, "KokugaiShutokuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuKokugaiLeaseShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KokugaiTsumitateGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuKokugaiLeaseAsshukuTsumitateGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KokugaiSashihikiShutokuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuKokugaiLeaseSashihikiShutokuGaku, "#,###,###,###,###", 19, True))
                ' Unlike the detail rows, the total writes the residual value, residual guarantee
                ' and year-end book fields unconditionally, always with the N-prefixed property
                ' and the all-"#" pattern.
                ReportText(report, "KokugaiZanzonGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuKokugaiLeaseMitumoriZanzonGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KokugaiShokyakuKisoGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuKokugaiLeaseCalcBaseGaku, "#,###,###,###,###", 19, True))
                '国内リース資産 内容
                ReportText(report, "KyuShutokuGakuSoto(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuLeaseShutokuGakuSoto, "#,###,###,###,###", 19, True))
                ' The domestic-lease totals include KyuZankaHoshoGaku, which detail rows print
                ' only under the kbnVal and LeaseKbn conditions.
                ReportText(report, "KyuShutokuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuLeaseShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KyuSonkinSannyuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuLeaseJigyoNendoSonkinGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KyuSashihikiShutokuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuLeaseSashihikiShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KyuZankaHoshoGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuLeaseZankaHoshoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "KyuShokyakuKisoGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NKyuLeaseCalcBaseGaku, "#,###,###,###,###", 19, True))
                ' リース資産 内容
                ReportText(report, "LeaseShutokuGakuSoto(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NLeaseShutokuGakuSoto, "#,###,###,###,###", 19, True))
                ' Current-lease totals follow the same field order as the detail writer, with the
                ' residual guarantee placed between the acquisition amounts and the depreciation
                ' base.
                ReportText(report, "LeaseShutokuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NLeaseShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "LeaseZankaHoshoGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NLeaseZankaHoshoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "LeaseShokyakuKisoGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NLeaseCalcBaseGaku, "#,###,###,###,###", 19, True))

                '帳簿価額
                ReportText(report, "KimatsuChoboGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChoboKimatsuChobo, "#,###,###,###,###", 19, True))
                ' The year-end reserve and drawdown are printed in the total even when every
                ' detail row skipped them.
                ReportText(report, "KimatsuTsumitateGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChoboKimatsuTsumitate, "#,###,###,###,###", 19, True))
                ReportText(report, "KichuTorikuzushiGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChoboTsumitateTorikuzushi, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiChoboGakuSoto(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChoboSashihikiChoboSoto, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiChoboGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChoboSashihikiChobo, "#,###,###,###,###", 19, True))

                '償却額
                ReportText(report, "TokiFutsuGendoGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NTokiNormalShokyakuLimit, "#,###,###,###,###", 19, True))
                ' The depreciation limit, the depreciation amount and their shortfall or excess
                ' come from the header row, not from the printed details.
                ReportText(report, "TokiShokyakuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NTokiShokyakuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiFusokuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NSashihikiShokyakuGakuFusoku, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiChokaGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NSashihikiShokyakuGakuChoka, "#,###,###,###,###", 19, True))

                '償却超過額の計算
                ReportText(report, "ZenkiKurikoshiGakuSoto(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChokaZenkiKurikoshiGakuSoto, "#,###,###,###,###", 19, True))
                ' The carryforward amounts close the total row; no lease period month counts are
                ' written for slot 04.
                ReportText(report, "ZenkiKurikoshiGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChokaZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "ShokyakuFusokuGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChokaTokiNinyoFusokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "TsumitateTorikuzushiGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChokaTokiNinyoTsumitateGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiYokukiGaku(" + beppyo16x04Meisai.ToString("00") + ")", HtsReportCommon.NRSetFormat(.M_HtsB16x04(0).NChokaYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

            End With

        End Sub

        '{{{要素}}}に{{{値}}}を設定
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            ' Every value is written twice, to objname and to objname with "-S" appended; for
            ' example, ShuruiName(01) and ShuruiName(01)-S receive the same value.
            report.Text(objname, value)
            ' The "-S" write happens even when the current layer set shows only one of the pair.
            report.Text(objname & "-S", value)
        End Sub

        ''' <summary>
        ''' Converts a date value to era form through DateUtil.ToJapaneseEra. CDate throws on a
        ''' value it cannot convert, including DBNull, which is why callers check IsNull first.
        ''' </summary>
        Private Function CreateDataStringYearMonth(ByVal dt As Object) As String
            Dim da As New DateUtil
            Dim wareki As JapaneseEra = New JapaneseEra
            wareki = da.ToJapaneseEra(CDate(dt))
            ' Era year 1 is printed as 元年 instead of a number. RSet pads the "##" text to two
            ' characters on the left, so month 3 becomes " 3".
            If wareki.Year = 1 Then
                Return String.Format("{0}元年{1}月", wareki.Era, RSet(wareki.Month.ToString("##"), 2))
            Else
                ' Year and month are both padded to two characters: era year 12 with month 3 gives
                ' the era name followed by "12年 3月".
                Return String.Format("{0}{1}年{2}月", wareki.Era, RSet(wareki.Year.ToString("##"), 2), RSet(wareki.Month.ToString("##"), 2))
            End If

        End Function

        ''' <summary>
        ''' Same conversion as CreateDataStringYearMonth, adding a day that is also padded to two
        ''' characters.
        ''' </summary>
        Private Function CreateDataStringYearMonthDay(ByVal dt As Object) As String
            Dim da As New DateUtil
            Dim wareki As JapaneseEra = New JapaneseEra
            wareki = da.ToJapaneseEra(CDate(dt))
            If wareki.Year = 1 Then
                ' For era year 1, month 4 and day 1 give the era name followed by "元年 4月 1日".
                Return String.Format("{0}元年{1}月{2}日", wareki.Era, RSet(wareki.Month.ToString("##"), 2), RSet(wareki.Day.ToString("##"), 2))
            Else
                ' For other years every part is padded, so era year 5 with month 11 and day 9
                ' gives the era name followed by " 5年11月 9日".
                Return String.Format("{0}{1}年{2}月{3}日", wareki.Era, RSet(wareki.Year.ToString("##"), 2), RSet(wareki.Month.ToString("##"), 2), RSet(wareki.Day.ToString("##"), 2))
            End If

        End Function

    End Class

End Namespace
