' Prints one multi-page form from four data tables: a summary table and three detail lists
' (individual, stock-certificate and other). OutputEdit merges the tables into typed data sets and
' works out a page count for each list. It prints the largest of those counts, opening the same
' form once per page. On each page EditDataSet fills the summary fields, then hands every list its
' saved row index so the next page continues where the last one stopped. When a list has more than
' five rows, page 1 shows four of them and puts a subtotal of the rest in slot 5; later pages list
' the remaining rows five at a time.
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 帳票編集用クラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.1.0")> _
    Public Class HtsB06x01DenEdit
        Inherits EditBase

#Region "明細行数定数"
        ''' <summary>個別明細件数</summary>
        Private Const KobetsuCnt As Integer = 5
        ''' <summary>株券明細件数</summary>
        Private Const KambenCnt As Integer = 5
        ''' <summary>その他明細件数</summary>
        Private Const OtherCnt As Integer = 5

#End Region

#Region "フォームID"
        ''' <summary>フォームID</summary>
        Private Const FormID As String = "CORHT610_2"
#End Region

#Region "変数宣言"

        ''' <summary>個別添付資料用明細インデックス</summary>
        Private kobetsuMeisaiID As Integer = 0
        ''' <summary>株券明細添付資料用インデックス</summary>
        Private kambenMeisaiID As Integer = 0
        ''' <summary>その他明細添付資料用インデックス</summary>
        Private otherMeisaiID As Integer = 0

#End Region

        ''' <summary>
        ''' The four typed data sets are filled by Merge in OutputEdit, read by every edit method on
        ''' every page, and disposed once all pages have printed.
        ''' </summary>
        Private beppyoData As New HtsB06x01Data                         '別表データクラス
        Private kobetsuData As New HtsB06x01KobetsuMeisaiData           '個別明細データクラス
        Private kambenData As New HtsB06x01KambenMeisaiData             '株券明細データクラス
        Private otherData As New HtsB06x01OtherMeisaiData               'その他明細データクラス

#Region "合計算出用変数"
        ''' <summary>収入金額小計</summary>
        Private shunyuKinShokei As Decimal = 0D
        ''' <summary>控除所得税の小計</summary>
        Private kojoShotokuZei As Decimal = 0D
#End Region

#Region "出力処理"
        ''' <summary>
        ''' 出力処理
        ''' </summary>
        ''' <param name="Report">帳票コントロール</param>
        ''' <param name="info">出力情報</param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' The row counts are held as Decimal, so (count + 1) / 5 below keeps its fraction for
            ' Math.RoundUp to lift to the next whole page.
            Dim kobetsu As Decimal
            Dim kambun As Decimal
            Dim other As Decimal
            Dim page As Integer
            Dim pageCount As Integer = 0

            ' Each data set takes its rows from the incoming table of the matching name; the edit
            ' methods below read only these merged copies.
            beppyoData.Merge(info.Data.Tables("M_HtsB06x01"))
            kobetsuData.Merge(info.Data.Tables("M_HtsB06x01KobetsuMeisai"))
            kambenData.Merge(info.Data.Tables("M_HtsB06x01KambenMeisai"))
            otherData.Merge(info.Data.Tables("M_HtsB06x01OtherMeisai"))

            kobetsu = kobetsuData.M_HtsB06x01KobetsuMeisai.Count
            kambun = kambenData.M_HtsB06x01KambenMeisai.Count
            other = otherData.M_HtsB06x01OtherMeisai.Count


            ' A list of five rows or fewer fits on one page. A longer list shows four rows plus a
            ' subtotal slot on page 1 and five rows on each later page, so its page count is (rows
            ' + 1) / 5 rounded up. For example, 6 rows give 7 / 5 = 1.4, so 2 pages; 15 rows give
            ' 16 / 5 = 3.2, so 4 pages (4 + 5 + 5 + 1 rows).
            Dim kobetsuPage As Integer
            Dim kambunPage As Integer
            Dim otherPage As Integer

            '帳票枚数算出
            If kobetsu <= KobetsuCnt Then
                '個別明細が5件以下の場合
                kobetsuPage = 1
            Else
                '個別明細が6件以上の場合（ページ連結が発生する場合）
                kobetsuPage = CInt(Math.RoundUp((kobetsu + 1) / KobetsuCnt, 0))
            End If
            '帳票枚数算出
            If kambun <= KambenCnt Then
                '株券明細が5件以下の場合
                kambunPage = 1
            Else
                '株券明細が6件以上の場合
                kambunPage = CInt(Math.RoundUp((kambun + 1) / KambenCnt, 0))
            End If
            ' The "other" list uses the same five-slot rule and the same (rows + 1) / 5 formula.
            If other <= OtherCnt Then
                'その他明細が5件以下の場合
                otherPage = 1
            Else
                'その他明細が6件以上の場合
                otherPage = CInt(Math.RoundUp((other + 1) / OtherCnt, 0))
            End If
            ' Starting at 1 means one page is printed even when all three lists are empty. The
            ' larger list counts then raise the page total to the longest list.
            page = 1
            '複数ページの配列数が、最大のものを取り出す
            If page < kobetsuPage Then
                page = kobetsuPage
            End If
            If page < kambunPage Then
                page = kambunPage
            End If
            If page < otherPage Then
                page = otherPage
            End If


            'その他のサマリ
            If 1 < otherPage Then
                ' Index 4 is the fifth row, the first one not printed on page 1, because slot 5
                ' there holds the subtotal. For example, with 7 rows, indexes 4 to 6 are summed.
                ' The sums go into class fields because EditDataSetDenOther reads them for its
                ' subtotal row.
                For i As Integer = 4 To otherData.M_HtsB06x01OtherMeisai.Count - 1
                    shunyuKinShokei += otherData.M_HtsB06x01OtherMeisai(i).ShunyuKin
                    kojoShotokuZei += otherData.M_HtsB06x01OtherMeisai(i).KojoShotokuZei
                Next
            End If

            ' This must run before the page loop, because EditDataSetBeppyo reads summary row 0 on
            ' page 1 without checking that it exists.
            CheckDataSet()

            Dim layer As String = String.Empty
            ' The layer string is chosen once from the stock rows' value sizes and is applied only
            ' in the Signed print mode below.
            If IsShukushoLayer(kambenData) Then
                layer = "B,C,D"
            Else
                layer = "A,C,D"
            End If

            ' The row-index fields are not reset inside this loop, so each page picks up the rows
            ' left by the page before it. Past the end of a list, that list's method finds its
            ' index equal to the row count and writes no rows.
            For pageCount = 1 To page
                ' Finally closes each opened form even if editing the page throws, so open and
                ' close always stay paired per page.
                Report.FormOpen(FormID, False)
                Try
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        Case PrintSyurui.Signed     '署名用
                            Report.LayerSet(layer)
                    End Select
                    ' Positioning runs before EditDataSet fills the page. EditDataSet fills the
                    ' summary, then the individual, stock and other lists in that order, and
                    ' stores each returned index back in its field for the next page.
                    PositionSetting(Report, info)
                    EditDataSet(Report, pageCount)

                Finally
                    Report.FormClose()
                End Try
            Next
            ' The data sets are disposed only after the last page, since every page reads from
            ' them.
            beppyoData.Dispose()
            kobetsuData.Dispose()
            kambenData.Dispose()
            otherData.Dispose()
        End Sub
#End Region

#Region "データセット確認"
        ''' <summary>
        ''' When no summary row arrived, an empty one is added that carries only the office and
        ''' internal IDs from UserContext. This gives the page-1 block a row 0 to read.
        ''' </summary>
        Private Sub CheckDataSet()

            '別表がない場合
            If 0 = beppyoData.M_HtsB06x01.Count Then
                Dim row As HtsB06x01Data.M_HtsB06x01Row = beppyoData.M_HtsB06x01.NewM_HtsB06x01Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                beppyoData.M_HtsB06x01.AddM_HtsB06x01Row(row)
            End If
        End Sub
#End Region

#Region "データセット編集処理"
        ''' <summary>
        ''' データセット編集処理
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal pageCount As Integer)
            '別表画面
            EditDataSetBeppyo(Report, pageCount)
            '個別明細
            Me.kobetsuMeisaiID = EditDataSetDenKobetsu(Report, Me.kobetsuMeisaiID, pageCount)
            '株券明細
            Me.kambenMeisaiID = EditDataSetDenKamben(Report, Me.kambenMeisaiID, pageCount)
            'その他明細
            Me.otherMeisaiID = EditDataSetDenOther(Report, Me.otherMeisaiID, pageCount)
        End Sub
#End Region

#Region "別表データセット編集処理"
        ''' <summary>
        ''' 別表データセット編集処理
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Private Sub EditDataSetBeppyo(ByVal report As EngineBase, ByVal pageCount As Integer)

            ' The fiscal-year range and the client name are written on every page. The amounts
            ' below are written on page 1 only.
            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))


            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            If 1 = pageCount Then
                ' Only the first summary row is ever printed; CheckDataSet makes sure it exists.
                With beppyoData.M_HtsB06x01(0)
                    ' Income amounts use their N-prefixed value with an all-# pattern. In .NET
                    ' custom-format terms a zero then prints blank, while the patterns ending in 0
                    ' keep a single 0 digit.
                    ReportText(report, "NewKoshasaiYochokinShunyuKin", HtsReportCommon.NRSetFormat(.NKoshasaiYochokinShunyuKin1, "#,###,###,###,###", 19, True))
                    '収入金額がある場合
                    If 0 <> .KoshasaiYochokinShunyuKin1 Then
                        ReportText(report, "NewKoshasaiYochokinKazeiShotokuZei", HtsReportCommon.NRSetFormat(.KoshasaiYochokinKazeiShotokuZei1, "#,###,###,###,##0", 19, True))
                        ReportText(report, "NewKoshasaiYochokinKojoShotokuZei", HtsReportCommon.NRSetFormat(.KoshasaiYochokinKojoShotokuZei1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewKoshasaiYochokinKazeiShotokuZei", HtsReportCommon.NRSetFormat(.NKoshasaiYochokinKazeiShotokuZei1, "#,###,###,###,###", 19, True))
                        ReportText(report, "NewKoshasaiYochokinKojoShotokuZei", HtsReportCommon.NRSetFormat(.NKoshasaiYochokinKojoShotokuZei1, "#,###,###,###,###", 19, True))
                    End If

                    ReportText(report, "NewReikiHaitoShunyu", HtsReportCommon.NRSetFormat(.NReikiHaitoShunyu1, "#,###,###,###,###", 19, True))
                    '収入金額がある場合
                    If 0 <> .ReikiHaitoShunyu1 Then
                        ReportText(report, "NewReikiHaitoKazeiShotoku", HtsReportCommon.NRSetFormat(.ReikiHaitoKazeiShotoku1, "#,###,###,###,##0", 19, True))
                        ReportText(report, "NewReikiHaitoKojoShotoku", HtsReportCommon.NRSetFormat(.ReikiHaitoKojoShotoku1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewReikiHaitoKazeiShotoku", HtsReportCommon.NRSetFormat(.NReikiHaitoKazeiShotoku1, "#,###,###,###,###", 19, True))
                        ReportText(report, "NewReikiHaitoKojoShotoku", HtsReportCommon.NRSetFormat(.NReikiHaitoKojoShotoku1, "#,###,###,###,###", 19, True))
                    End If

                    '収入金額の　内
                    If 0 <> .ShintakuShuekiShunyuUchi1 Then
                        ' Each "内" mark is written only when its own inner amount is nonzero. The
                        ' Uchigaki(02) and (03) marks below follow that same rule for their own
                        ' columns.
                        ReportText(report, "Uchigaki(01)", "内")

                    End If
                    ReportText(report, "NewShintakuShuekiShunyuUchi", HtsReportCommon.NRSetFormat(.NShintakuShuekiShunyuUchi1, "#,###,###,###,###", 19, True))
                    ReportText(report, "NewShintakuShuekiShunyu", HtsReportCommon.NRSetFormat(.NShintakuShuekiShunyu1, "#,###,###,###,###", 19, True))
                    If 0 <> .ShintakuShuekiKazeiShotokuUchi1 Then
                        ReportText(report, "Uchigaki(02)", "内")
                    End If
                    ' Both inner tax columns choose their format from ShintakuShuekiShunyuUchi1,
                    ' the inner income, rather than from their own values.
                    If 0 <> .ShintakuShuekiShunyuUchi1 Then
                        ReportText(report, "NewShintakuShuekiKazeiShotokuUchi", HtsReportCommon.NRSetFormat(.ShintakuShuekiKazeiShotokuUchi1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewShintakuShuekiKazeiShotokuUchi", HtsReportCommon.NRSetFormat(.NShintakuShuekiKazeiShotokuUchi1, "#,###,###,###,###", 19, True))
                    End If
                    ' The outer tax columns of this block choose their format from
                    ' ShintakuShuekiShunyu1.
                    If 0 <> .ShintakuShuekiShunyu1 Then
                        ReportText(report, "NewShintakuShuekiKazeiShotoku", HtsReportCommon.NRSetFormat(.ShintakuShuekiKazeiShotoku1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewShintakuShuekiKazeiShotoku", HtsReportCommon.NRSetFormat(.NShintakuShuekiKazeiShotoku1, "#,###,###,###,###", 19, True))
                    End If

                    If 0 <> .ShintakuShuekiKojoShotokuUchi1 Then
                        ReportText(report, "Uchigaki(03)", "内")
                    End If
                    If 0 <> .ShintakuShuekiShunyuUchi1 Then
                        ReportText(report, "NewShintakuShuekiKojoShotokuUchi", HtsReportCommon.NRSetFormat(.ShintakuShuekiKojoShotokuUchi1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewShintakuShuekiKojoShotokuUchi", HtsReportCommon.NRSetFormat(.NShintakuShuekiKojoShotokuUchi1, "#,###,###,###,###", 19, True))
                    End If
                    If 0 <> .ShintakuShuekiShunyu1 Then
                        ReportText(report, "NewShintakuShuekiKojoShotoku", HtsReportCommon.NRSetFormat(.ShintakuShuekiKojoShotoku1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewShintakuShuekiKojoShotoku", HtsReportCommon.NRSetFormat(.NShintakuShuekiKojoShotoku1, "#,###,###,###,###", 19, True))
                    End If

                    ' The discount, other-income and total blocks that follow repeat the same
                    ' rule: the income is always written, and the tax pair switches format on that
                    ' block's own income.
                    ReportText(report, "NewWaribikisaiShunyu", HtsReportCommon.NRSetFormat(.NWaribikisaiShunyu1, "#,###,###,###,###", 19, True))
                    If 0 <> .WaribikisaiShunyu1 Then
                        ReportText(report, "NewWaribikisaiKazeiShotoku", HtsReportCommon.NRSetFormat(.WaribikisaiKazeiShotoku1, "#,###,###,###,##0", 19, True))
                        ReportText(report, "NewWaribikisaiKojoShotoku", HtsReportCommon.NRSetFormat(.WaribikisaiKojoShotoku1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewWaribikisaiKazeiShotoku", HtsReportCommon.NRSetFormat(.NWaribikisaiKazeiShotoku1, "#,###,###,###,###", 19, True))
                        ReportText(report, "NewWaribikisaiKojoShotoku", HtsReportCommon.NRSetFormat(.NWaribikisaiKojoShotoku1, "#,###,###,###,###", 19, True))
                    End If

                    ReportText(report, "NewOtherShunyu", HtsReportCommon.NRSetFormat(.NOtherShunyu1, "#,###,###,###,###", 19, True))
                    '収入金額がある場合
                    If 0 <> .OtherShunyu1 Then
                        ReportText(report, "NewOtherKazeiShotoku", HtsReportCommon.NRSetFormat(.OtherKazeiShotoku1, "#,###,###,###,##0", 19, True))
                        ReportText(report, "NewOtherKojoShotoku", HtsReportCommon.NRSetFormat(.OtherKojoShotoku1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewOtherKazeiShotoku", HtsReportCommon.NRSetFormat(.NOtherKazeiShotoku1, "#,###,###,###,###", 19, True))
                        ReportText(report, "NewOtherKojoShotoku", HtsReportCommon.NRSetFormat(.NOtherKojoShotoku1, "#,###,###,###,###", 19, True))
                    End If

                    ReportText(report, "NewShunyuTotal", HtsReportCommon.NRSetFormat(.NShunyuTotal1, "#,###,###,###,###", 19, True))
                    '収入金額がある場合
                    If 0 <> .ShunyuTotal1 Then
                        ReportText(report, "NewKazeiShotokuTotal", HtsReportCommon.NRSetFormat(.KazeiShotokuTotal1, "#,###,###,###,##0", 19, True))
                        ReportText(report, "NewKojoShotokuTotal", HtsReportCommon.NRSetFormat(.KojoShotokuTotal1, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "NewKazeiShotokuTotal", HtsReportCommon.NRSetFormat(.NKazeiShotokuTotal1, "#,###,###,###,###", 19, True))
                        ReportText(report, "NewKojoShotokuTotal", HtsReportCommon.NRSetFormat(.NKojoShotokuTotal1, "#,###,###,###,###", 19, True))
                    End If

                    '控除所得税合計の　内
                    If 0 <> .KojoShotokuTotal1Uchi Then
                        ' The "内" character is written only when KojoShotokuTotal1Uchi is nonzero,
                        ' but the amount on the next line is written either way.
                        ReportText(report, "NewKojoShotokuTotalUchiChar", "内")
                    End If

                    ReportText(report, "NewKojoShotokuTotalUchi", HtsReportCommon.NRSetFormat(.NKojoShotokuTotal1Uchi, "#,###,###,###,###", 19, True))

                    'その他明細書収入金額
                    ReportText(report, "OtherMeisaiShunyuTotal1", HtsReportCommon.NRSetFormat(.NOtherMeisaiShunyuTotal1, "#,###,###,###,###", 19, False))
                    'その他所得金額
                    ReportText(report, "OtherShotokuTotal1", HtsReportCommon.NRSetFormat(.NOtherShotokuTotal1, "#,###,###,###,###", 19, False))

                End With
            End If

            ' This fixed literal is written on every page, outside the page-1 block.
            ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
        End Sub
#End Region

#Region "個別明細データセット編集処理"
        ''' <summary>
        ''' 個別明細データセット編集処理
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Private Function EditDataSetDenKobetsu(ByVal report As EngineBase, ByVal kobetsuMeisaiID As Integer, ByVal pageCount As Integer) As Integer
            ' These subtotal accumulators are locals, so each call starts from zero. The
            ' kobetsuMeisaiID parameter is passed by value, and the advanced index goes back only
            ' through the return value.
            Dim shunyuKin As Decimal '収入金額合計
            Dim kazeiShotokuZei As Decimal '課税される所得金額
            Dim kojoShotokuZei As Decimal
            Dim drmK As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow
            shunyuKin = 0
            kazeiShotokuZei = 0
            kojoShotokuZei = 0

            ' The loop runs form slots 1 to 5. The slot number is formatted "0#", so slot 1
            ' becomes the object-name suffix "01".
            For j As Integer = 1 To KobetsuCnt
                ' The loop stops once every row has been consumed. This leaves the remaining slots
                ' unwritten on later pages, and on page 1 of a short list.
                If kobetsuData.M_HtsB06x01KobetsuMeisai.Count = kobetsuMeisaiID Then Exit For
                drmK = kobetsuData.M_HtsB06x01KobetsuMeisai(kobetsuMeisaiID)

                ' Slot 5 of page 1 becomes a subtotal only when the list has more than five rows.
                ' By then four rows have been printed, so the index is 4.
                If 1 = pageCount AndAlso j = KobetsuCnt AndAlso KobetsuCnt < kobetsuData.M_HtsB06x01KobetsuMeisai.Count Then
                    ' The subtotal sums from the current index to the end. Those same rows are
                    ' listed one by one on the following pages.
                    For i As Integer = kobetsuMeisaiID To kobetsuData.M_HtsB06x01KobetsuMeisai.Count - 1
                        shunyuKin += kobetsuData.M_HtsB06x01KobetsuMeisai(i).ShunyuKin
                        kazeiShotokuZei += kobetsuData.M_HtsB06x01KobetsuMeisai(i).KazeiShotokuZei
                        kojoShotokuZei += kobetsuData.M_HtsB06x01KobetsuMeisai(i).KojoShotokuZei
                    Next
                    ReportText(report, "KobetsuMeigaraName(" & KobetsuCnt.ToString("0#") & ")", "別紙小計")
                    ReportText(report, "KobetsuShunyuKin(" & KobetsuCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(shunyuKin, "#,###,###,###,###", 19, False))
                    ReportText(report, "KobetsuKazeiShotokuZei(" & KobetsuCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kazeiShotokuZei, "#,###,###,###,###", 19, False))
                    ' The month and rate columns are cleared, not summed, in the subtotal slot.
                    ReportText(report, "KobetsuCalcBasicTsuki(" & KobetsuCnt.ToString("0#") & ")", "")
                    ReportText(report, "KobetsuGamponShoyuTsuki(" & KobetsuCnt.ToString("0#") & ")", "")
                    ReportText(report, "KobetsuShoyuKikanRate(" & KobetsuCnt.ToString("0#") & ")", "")
                    If 0D < shunyuKin Then
                        ReportText(report, "KobetsuKojoShotokuZei(" & KobetsuCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kojoShotokuZei, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "KobetsuKojoShotokuZei(" & KobetsuCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kojoShotokuZei, "#,###,###,###,###", 19, True))
                    End If
                    ' Exit For skips the index increment below, so the function returns 4. Page 2
                    ' therefore starts with the fifth row.
                    Exit For
                Else
                    ReportText(report, "KobetsuMeigaraName(" & j.ToString("0#") & ")", drmK.MeigaraName)
                    ReportText(report, "KobetsuShunyuKin(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmK.NShunyuKin, "#,###,###,###,###", 19, False))
                    ReportText(report, "KobetsuKazeiShotokuZei(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmK.NKazeiShotokuZei, "#,###,###,###,###", 19, False))
                    ReportText(report, "KobetsuCalcBasicTsuki(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmK.NCalcBasicTsuki, "##", 2, False))
                    ReportText(report, "KobetsuGamponShoyuTsuki(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmK.NGamponShoyuTsuki, "##", 2, False))
                    ' The rate is written when it is nonzero, or when it is zero and the income is
                    ' positive. A zero rate with zero or negative income leaves the slot
                    ' unwritten.
                    If 0D <> drmK.ShoyuKikanRate OrElse (0D = drmK.ShoyuKikanRate AndAlso 0D < drmK.ShunyuKin) Then
                        ReportText(report, "KobetsuShoyuKikanRate(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmK.NShoyuKikanRate, "#0.000", 6, False))
                    End If
                    ' Positive income selects the ##0 pattern, so a zero tax prints as 0.
                    ' Otherwise the all-# pattern is used.
                    If 0D < drmK.ShunyuKin Then
                        ReportText(report, "KobetsuKojoShotokuZei(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmK.NKojoShotokuZei, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "KobetsuKojoShotokuZei(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmK.NKojoShotokuZei, "#,###,###,###,###", 19, True))
                    End If
                End If

                kobetsuMeisaiID += 1
            Next
            ' This object is cleared on every page that reaches this method.
            ReportText(report, "Besshi-Kobetsu(02)", "")

            ' The returned index is stored by EditDataSet into the field for the next page.
            Return kobetsuMeisaiID

        End Function
#End Region

#Region "株券明細データセット編集処理"
        ''' <summary>
        ''' 株券明細データセット編集処理
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Private Function EditDataSetDenKamben(ByVal report As EngineBase, ByVal kambenMeisaiID As Integer, ByVal pageCount As Integer) As Integer
            Dim shunyuKin As Decimal '収入金額合計
            Dim kazeiShotokuZei As Decimal '課税される所得金額
            Dim kojoShotokuZei As Decimal
            Dim drm As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow
            shunyuKin = 0
            kazeiShotokuZei = 0
            kojoShotokuZei = 0

            ' The strike-line objects follow the first stock row's two flags on every page. With
            ' no stock rows they are left as the form has them.
            If 0 < kambenData.M_HtsB06x01KambenMeisai.Count Then
                report.Visible("PrintDelLineKbnLeft-O", kambenData.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnLeft)
                report.Visible("PrintDelLineKbnLeft-U", kambenData.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnLeft)
                report.Visible("PrintDelLineKbnRight-O", kambenData.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnRight)
                report.Visible("PrintDelLineKbnRight-U", kambenData.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnRight)
            End If

            ' The stock list follows the same slot, stop and page-1 subtotal rules as the
            ' individual list, with narrower 11-character patterns.
            For j As Integer = 1 To KambenCnt
                If kambenData.M_HtsB06x01KambenMeisai.Count = kambenMeisaiID Then Exit For
                drm = kambenData.M_HtsB06x01KambenMeisai(kambenMeisaiID)

                Dim sashikuKeta As Decimal

                If 1 = pageCount AndAlso j = KambenCnt AndAlso KambenCnt < kambenData.M_HtsB06x01KambenMeisai.Count Then
                    For i As Integer = kambenMeisaiID To kambenData.M_HtsB06x01KambenMeisai.Count - 1
                        shunyuKin += kambenData.M_HtsB06x01KambenMeisai(i).ShunyuKin
                        kazeiShotokuZei += kambenData.M_HtsB06x01KambenMeisai(i).KazeiShotokuZei
                        kojoShotokuZei += kambenData.M_HtsB06x01KambenMeisai(i).KojoShotokuZei
                    Next

                    ' The subtotal slot blanks the KambenKojoShotokuZei, ratio and rate objects.
                    ' It writes the summed tax to the KojoShotokuZei object of slot 5.
                    ReportText(report, "KambenMeigaraName(" & KambenCnt.ToString("0#") & ")", "別紙小計")
                    ReportText(report, "KambenShunyuKin(" & KambenCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(shunyuKin, "###,###,###", 11, False))
                    ReportText(report, "KambenKazeiShotokuZei(" & KambenCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kazeiShotokuZei, "###,###,###", 11, False))
                    ReportText(report, "KambenKimatsuGamponSu(" & KambenCnt.ToString("0#") & ")", "")
                    ReportText(report, "KambenKojoShotokuZei(" & KambenCnt.ToString("0#") & ")", "")
                    ReportText(report, "KambenSashihikiGamponTsukiwari(" & KambenCnt.ToString("0#") & ")", "")
                    ReportText(report, "KambenShoyuKikanRate(" & KambenCnt.ToString("0#") & ")", "")

                    '収入金額がある場合
                    If 0D < shunyuKin Then
                        ReportText(report, "KojoShotokuZei(" & KambenCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kojoShotokuZei, "#,###,###,###,##0", 19, True))
                    Else
                        ReportText(report, "KojoShotokuZei(" & KambenCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kojoShotokuZei, "#,###,###,###,###", 19, True))
                    End If

                    ' As in the individual list, this exit skips the increment, so page 2 resumes
                    ' at row index 4.
                    Exit For
                Else

                    ReportText(report, "KambenMeigaraName(" & j.ToString("0#") & ")", drm.MeigaraName)
                    ReportText(report, "KambenShunyuKin(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NShunyuKin, "###,###,###", 11, False))
                    ReportText(report, "KambenKazeiShotokuZei(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NKazeiShotokuZei, "###,###,###", 11, False))
                    ReportText(report, "KambenKimatsuGamponSu(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NKimatsuGamponSu, "###,###,###", 11, False))
                    ' The KambenKojoShotokuZei object of each row receives the row's
                    ' NKishuGamponSu value. The row's tax goes to the KojoShotokuZei object
                    ' further down.
                    ReportText(report, "KambenKojoShotokuZei(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NKishuGamponSu, "###,###,###", 11, False))

                    ' The ratio is converted by NullReplace.NDec and reduced to one decimal place
                    ' by Math.RoundDown before display.
                    sashikuKeta = Math.RoundDown(NullReplace.NDec(drm.NSashihikiGamponTsukiwari), 1)
                    ' A zero ratio is printed only when KojoShotokuZeiKbn is off and the income is
                    ' positive. Otherwise the slot is left unwritten.
                    If 0D = drm.SashihikiGamponTsukiwari Then
                        If Not drm.KojoShotokuZeiKbn AndAlso 0D < drm.ShunyuKin Then
                            ReportText(report, "KambenSashihikiGamponTsukiwari(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(sashikuKeta, "########0.0", 11, False))
                        End If
                    Else
                        ' A nonzero ratio below 1,000,000 gets the grouped pattern, 9 characters
                        ' wide. Larger values print ungrouped in 11 characters, for example
                        ' 1234567.8.
                        If drm.SashihikiGamponTsukiwari < 1000000.0 Then
                            '100万未満の場合
                            ReportText(report, "KambenSashihikiGamponTsukiwari(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(sashikuKeta, "###,##0.0", 9, False))
                        Else
                            ReportText(report, "KambenSashihikiGamponTsukiwari(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(sashikuKeta, "########0.0", 11, False))
                        End If
                    End If
                    ' The holding rate follows the same rule: nonzero values always print, and
                    ' zero prints only when the flag is off and the income is positive.
                    If 0D = drm.ShoyuKikanRate Then
                        If Not drm.KojoShotokuZeiKbn AndAlso 0D < drm.ShunyuKin Then
                            ReportText(report, "KambenShoyuKikanRate(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NShoyuKikanRate, "#0.000", 6, False))
                        End If
                    Else
                        ReportText(report, "KambenShoyuKikanRate(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NShoyuKikanRate, "#0.000", 6, False))
                    End If
                    ' When KojoShotokuZeiKbn is set, the tax always uses the all-# pattern.
                    ' Otherwise positive income keeps a 0 digit.
                    If drm.KojoShotokuZeiKbn Then
                        ReportText(report, "KojoShotokuZei(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NKojoShotokuZei, "#,###,###,###,###", 19, True))
                    Else
                        '収入金額がある場合
                        If 0D < drm.ShunyuKin Then
                            ReportText(report, "KojoShotokuZei(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NKojoShotokuZei, "#,###,###,###,##0", 19, True))
                        Else
                            ReportText(report, "KojoShotokuZei(" & j.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drm.NKojoShotokuZei, "#,###,###,###,###", 19, True))
                        End If
                    End If


                End If

                ' The index advances only for rows actually printed; the subtotal branch exits
                ' before reaching this line.
                kambenMeisaiID += 1
            Next
            ' This object is cleared on every page, like its counterpart in the individual list.
            ReportText(report, "Besshi-Kamben(02)", "")
            Return kambenMeisaiID

        End Function
#End Region

#Region "その他明細データセット編集処理"
        ''' <summary>
        ''' その他明細データセット編集処理
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Private Function EditDataSetDenOther(ByVal report As EngineBase, ByVal otherMeisaiID As Integer, ByVal pageCount As Integer) As Integer
            ' The "other" variable is the form slot number, 1 to 5; otherMeisaiID is the row
            ' index.
            Dim other As Integer = 1
            ' The subtotal layout applies only on page 1, and only when there are more than five
            ' rows.
            If OtherCnt < otherData.M_HtsB06x01OtherMeisai.Count AndAlso 1 = pageCount Then
                ' At most slots 1 to 4 are filled here, which leaves the index at 4 for page 2
                ' when the list starts at row 0.
                While otherData.M_HtsB06x01OtherMeisai.Count - 1 >= otherMeisaiID AndAlso 4 >= other
                    Dim drmO As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow
                    drmO = otherData.M_HtsB06x01OtherMeisai(otherMeisaiID)
                    ReportText(report, "OtherHojinName(" & other.ToString("0#") & ")", drmO.NHojinName)
                    ReportText(report, "OtherAddress(" & other.ToString("0#") & ")", drmO.NAddress)
                    ' A missing payment date, as DBNull, gets the fixed separator string from
                    ' CreateNDateString instead of a formatted date.
                    If drmO.NShiharaiDate Is DBNull.Value Then
                        ReportText(report, "OtherShiharaiDate(" & other.ToString("0#") & ")", CreateNDateString())
                    Else
                        ReportText(report, "OtherShiharaiDate(" & other.ToString("0#") & ")", HtsReportCommon.CreateDateString(drmO.NShiharaiDate, True, False))
                    End If
                    ReportText(report, "OtherShunyuKin(" & other.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmO.NShunyuKin, "#,###,###,###,###", 19, False))
                    ReportText(report, "OtherKojoShotokuZei(" & other.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmO.NKojoShotokuZei, "#,###,###,###,###", 19, False))
                    ReportText(report, "OtherSanko(" & other.ToString("0#") & ")", drmO.Sanko)
                    otherMeisaiID += 1
                    other += 1
                End While

                ' Slot 5 shows the subtotal label, with the address and date cleared.
                ReportText(report, "OtherHojinName(" & OtherCnt.ToString("0#") & ")", "別紙小計")
                ReportText(report, "OtherAddress(" & OtherCnt.ToString("0#") & ")", "")
                ReportText(report, "OtherShiharaiDate(" & OtherCnt.ToString("0#") & ")", "")
                ' Both amounts come from the class fields summed in OutputEdit from row index 4
                ' onward. These are the rows this list prints on page 2 and later.
                ReportText(report, "OtherShunyuKin(" & OtherCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(shunyuKinShokei, "#,###,###,###,###", 19, False))
                ReportText(report, "OtherKojoShotokuZei(" & OtherCnt.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kojoShotokuZei, "#,###,###,###,###", 19, True))
                ReportText(report, "OtherSanko(" & OtherCnt.ToString("0#") & ")", "")
            Else
                ' Every other page, and a page 1 of five rows or fewer, lists up to five rows
                ' straight from the current index.
                While otherData.M_HtsB06x01OtherMeisai.Count > otherMeisaiID AndAlso OtherCnt >= other
                    Dim drmO As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow
                    drmO = otherData.M_HtsB06x01OtherMeisai(otherMeisaiID)
                    ReportText(report, "OtherHojinName(" & other.ToString("0#") & ")", drmO.NHojinName)
                    ReportText(report, "OtherAddress(" & other.ToString("0#") & ")", drmO.NAddress)
                    If drmO.NShiharaiDate Is DBNull.Value Then
                        ReportText(report, "OtherShiharaiDate(" & other.ToString("0#") & ")", CreateNDateString())
                    Else
                        ReportText(report, "OtherShiharaiDate(" & other.ToString("0#") & ")", HtsReportCommon.CreateDateString(drmO.NShiharaiDate, True, False))
                    End If
                    ReportText(report, "OtherShunyuKin(" & other.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmO.NShunyuKin, "#,###,###,###,###", 19, False))
                    ReportText(report, "OtherKojoShotokuZei(" & other.ToString("0#") & ")", HtsReportCommon.NRSetFormat(drmO.NKojoShotokuZei, "#,###,###,###,###", 19, False))
                    ReportText(report, "OtherSanko(" & other.ToString("0#") & ")", drmO.Sanko)
                    otherMeisaiID += 1
                    other += 1
                End While

            End If


            ' This object is cleared on every page, like the other two lists' counterparts.
            ReportText(report, "Besshi-Sonota(02)", "")
            Return otherMeisaiID
        End Function
#End Region

#Region "表示項目の編集"
        ''' <summary>
        ''' Every value is written twice: to the named object and to the object of the same name
        ''' with "-S" appended. A form therefore needs both objects for each field.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub
#End Region

#Region "株券資料　エンド項目をチェック"
        ''' <summary>
        ''' Returns True as soon as any stock row holds a value outside the ranges checked below. An
        ''' empty list returns False, which selects the "A,C,D" layer set in OutputEdit.
        ''' </summary>
        Private Function IsShukushoLayer(ByVal kambenData As HtsB06x01KambenMeisaiData) As Boolean
            Dim i As Integer

            For i = 0 To kambenData.M_HtsB06x01KambenMeisai.Count - 1
                With kambenData.M_HtsB06x01KambenMeisai(i)
                    ' Each count or amount must lie between -9,999,999 and 99,999,999, which is at
                    ' most eight characters including the sign. For example, an income of
                    ' 100,000,000 returns True.
                    If 99999999 < .ShunyuKin OrElse -9999999 > .ShunyuKin Then
                        Return True
                    End If

                    If 99999999 < .KazeiShotokuZei OrElse -9999999 > .KazeiShotokuZei Then
                        Return True
                    End If

                    If 99999999 < .KimatsuGamponSu OrElse -9999999 > .KimatsuGamponSu Then
                        Return True
                    End If

                    If 99999999 < .KishuGamponSu OrElse -9999999 > .KishuGamponSu Then
                        Return True
                    End If

                    ' Only an upper bound is checked for the ratio; a value of 100,000.0 returns
                    ' True.
                    If 99999.999D < .SashihikiGamponTsukiwari Then
                        Return True
                    End If
                End With
            Next

            Return False
        End Function
#End Region


#Region "支払年月日がDBNullの時に連結項目でセットする文字列を作成"
        ''' <summary>
        ''' DBNullの時に使用する年月日連結文字
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function CreateNDateString() As String
            ' A fixed string of spacing and dot separators, used in place of a formatted payment
            ' date when that date is missing.
            Return "　  .  ."
        End Function
#End Region
    End Class
End Namespace
