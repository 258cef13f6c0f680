' Prints the 別表五（一） form one page at a time, using the tables held in the output info's dataset.
' OutputEdit counts the detail rows, works out the page count and picks the print layers. For each
' page it then opens the form, has EditDataSet write that page and closes the form again.
' EditDataSet returns the index of the next unprinted detail row, and OutputEdit passes it into
' the call for the next page, so pages must be built in order starting at 1. Page 1 also holds the
' main-sheet amounts and the fixed 利益準備金 line. When detail rows overflow page 1, they are summed
' into the besshiSyoukei field there, and the same subtotal is printed again after the last detail
' row on a later page.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 法人税・地方税　別表五（一）編集クラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.3.0")> _
    Public Class HtsB05x01Edit
        Inherits EditBase

#Region "定数"
        ''' <summary>クラス名</summary>
        Private Const ClassName As String = "HtsB05x01Edit"
        ''' <summary>フォーム名</summary>
        Private Const FormName As String = "CORHT510"
        ''' <summary>項目が変わるときに出力する定型語（利　益　準　備　金）</summary>
        Private Const FixKamokuName As String = " 利　益　準　備　金"
        ''' <summary>項目が変わるときに出力する定型語（別紙小計）</summary>
        Private Const FixSyokeiName As String = "別紙小計"
        ''' <summary>1ページあたりの明細行数</summary>
        Private Const PageRowCount As Integer = 24
#End Region

#Region "Structure"
        Private Structure Syoukei
            Public KishuTsumitate As Decimal
            Public KichuGensho As Decimal
            Public KichuZoka As Decimal
            Public EkikinZogen As Decimal
            Public SashihikiTsumitate As Decimal

            ''' <summary>
            ''' Assigning Nothing to a Decimal sets it to 0, so Reset zeroes all five totals.
            ''' OutputEdit calls it before any page is built, because the totals are added to rather
            ''' than assigned and would otherwise carry over from an earlier run on the same
            ''' instance.
            ''' </summary>
            Public Sub Reset()
                Me.KishuTsumitate = Nothing
                Me.KichuGensho = Nothing
                Me.KichuZoka = Nothing
                Me.EkikinZogen = Nothing
                Me.SashihikiTsumitate = Nothing
            End Sub
        End Structure
#End Region

#Region "列挙子"
        ''' <summary>
        ''' Tells the detail and fixed-row writers whether to print the subtotal row: Suru prints it
        ''' and Shinai leaves it out. EditDataSet chooses Shinai only on page 1 when every detail
        ''' row fits there.
        ''' </summary>
        Private Enum PrintSyoukei
            Suru = 0
            Shinai = 1
        End Enum
#End Region

#Region "メンバー変数"
        ''' <summary>別紙小計</summary>
        Dim besshiSyoukei As Syoukei
#End Region

#Region "メソッド"
        ''' <summary>
        ''' 帳票編集処理
        ''' </summary>
        ''' <param name="Report">帳票データ</param>
        ''' <param name="info">帳票出力情報</param>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' This merged copy of the detail table is used only to count rows. EditDataSet merges
            ' its own copy again for each page.
            Dim meisai As New HtsB05x01MeisaiData '明細データ
            ' currentLine is the zero-based index of the next detail row to print. It is replaced
            ' by EditDataSet's return value after each page.
            Dim currentLine As Integer = 0
            Dim maxPageCount As Integer
            Dim body2509 As String
            ' 明細データをセット
            meisai.Merge(info.Data.Tables("M_HtsB05x01Meisai"))
            '明細行数
            Dim meisaiMaxCount As Decimal = meisai.M_HtsB05x01Meisai.Count
            ' 最大ページ数を計算
            Dim w_i As Integer = Convert.ToInt32(meisaiMaxCount)
            If w_i < PageRowCount Then
                maxPageCount = 1          ' 1ページのみ
            Else
                '明細行数をPageRowCount単位に切り上げる
                meisaiMaxCount = meisaiMaxCount - (PageRowCount - 2)
                maxPageCount = Convert.ToInt32(Framework.Library.Math.RoundUp(((meisaiMaxCount + 1) / PageRowCount), 0))
                maxPageCount = (maxPageCount + 1)          ' 2ページ以上
            End If

            '別紙小計をクリア
            Me.besshiSyoukei.Reset()
            ' The layer string stays empty for PrintSyurui.Sin and for any value other than Shu.
            ' For Shu, layer B replaces A when IsShukushoLayer finds an amount outside its range,
            ' and C is set in both cases.
            body2509 = String.Empty
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.Sin
                Case PrintSyurui.Shu
                    If IsShukushoLayer(info.Data) = True Then
                        body2509 = "B,C"
                    Else
                        body2509 = "A,C"
                    End If
            End Select

            ' Each page is a separate open and close of the same form. The Finally runs FormClose
            ' even if writing the page throws, so a failure on one page does not leave the form
            ' open.
            For i = 1 To maxPageCount
                Report.FormOpen(FormName, False)
                Try
                    Report.LayerSet(body2509)
                    '項目位置決定
                    PositionSetting(Report, info)
                    'データセット
                    currentLine = EditDataSet(Report, info, currentLine, w_i, i)
                Finally
                    Report.FormClose()
                End Try
            Next

        End Sub

        ''' <summary>
        ''' 縮小レイヤの印刷かのチェック処理
        ''' </summary>
        ''' <param name="ds">印刷データ</param>
        ''' <returns>True/False</returns>
        ''' <remarks></remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean
            'True:縮小レイヤ処理  False:通常処理

            Dim limitMaxVal As Decimal = New Decimal(9999999999)
            ' The accepted range runs from -999,999,999 to 9,999,999,999. Any checked amount above
            ' or below it makes the check return True.
            Dim limitMinVal As Decimal = New Decimal(-999999999)
            ' Fresh typed datasets are merged from the print data, so the check reads the same
            ' tables as the page writers without touching info.Data.
            Dim dataHts05x01 As New HtsB05x01Data
            Dim dataHts05x01Meisai As New HtsB05x01MeisaiData
            Dim retFlg As Boolean
            dataHts05x01.Merge(ds.Tables("M_HtsB05x01"))
            dataHts05x01Meisai.Merge(ds.Tables("M_HtsB05x01Meisai"))
            ' IsOutGakuLengthOther reads header row 0, so it is called only when both the header
            ' table and the detail table have at least one row. Otherwise the normal layer is
            ' kept.
            If dataHts05x01.M_HtsB05x01.Count <= 0 OrElse _
               dataHts05x01Meisai.M_HtsB05x01Meisai.Count <= 0 Then
                retFlg = False
            Else
                retFlg = IsOutGakuLengthOther(limitMaxVal, limitMinVal, dataHts05x01.M_HtsB05x01(0), dataHts05x01Meisai.M_HtsB05x01Meisai)

            End If
            ' The temporary datasets are disposed before returning; only the Boolean result leaves
            ' this method.
            dataHts05x01.Dispose()
            dataHts05x01Meisai.Dispose()
            Return retFlg
        End Function

        ''' <summary>
        ''' その他の処理
        ''' </summary>
        ''' <param name="limitMaxVal">制限桁数の最大値</param>
        ''' <param name="limitMinVal">制限桁数の最小値</param>
        ''' <param name="rowHts05x01">M_HtsB05x01Row</param>
        ''' <param name="rowHts05x01Meisai">M_HtsB05x01MeisaiDataTable</param>
        ''' <returns>True:制限桁数から外れたデータあり    False:制限桁数から外れたデータなし</returns>
        ''' <remarks></remarks>
        Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, _
                                         ByVal rowHts05x01 As HtsB05x01Data.M_HtsB05x01Row, _
                                         ByVal rowHts05x01Meisai As HtsB05x01MeisaiData.M_HtsB05x01MeisaiDataTable) As Boolean
            ' The 利益準備金 期首, 期中減少 and 期中増加 amounts and every detail row amount are compared.
            ' The first one outside the range returns True straight away.
            With rowHts05x01
                '利益準備金の処理（期首積立金）
                If limitMaxVal < .RiekiReserveKishuTsumitate OrElse _
                    .RiekiReserveKishuTsumitate < limitMinVal Then
                    Return True
                End If
                '利益準備金の処理（期中減少）
                If limitMaxVal < .RiekiReserveKichuGensho OrElse _
                    .RiekiReserveKichuGensho < limitMinVal Then
                    Return True
                End If
                '利益準備金の処理（期中増加）
                If limitMaxVal < .RiekiReserveKichuZoka OrElse _
                    .RiekiReserveKichuZoka < limitMinVal Then
                    Return True
                End If
            End With

            '明細の処理
            For Each meisaiRow As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow In rowHts05x01Meisai
                With meisaiRow
                    ' ConvertDecimal turns DBNull or Nothing into 0, so an empty detail cell
                    ' always counts as in range. Unlike the header check, the detail check also
                    ' covers the difference column. Example: a detail row whose 期首 amount is
                    ' 10,000,000,000 is above the maximum and returns True at once.
                    For Each gaku As Decimal In New Decimal() {ConvertDecimal(.NKishuTsumitate), ConvertDecimal(.NKichuGensho), _
                                                               ConvertDecimal(.NKichuZoka), ConvertDecimal(.NSashihikiTsumitate)}
                        If limitMaxVal < gaku OrElse gaku < limitMinVal Then
                            Return True
                        End If
                    Next
                End With
            Next

            ' Reached only when every checked header and detail amount lies inside the range,
            ' including when all detail amounts are empty.
            Return False
        End Function

        ''' <summary>
        ''' 編集処理(データセット）
        ''' </summary>
        ''' <param name="Report">帳票データ</param>
        ''' <param name="info">帳票出力情報</param>
        ''' <remarks></remarks>
        Public Function EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem, _
                         ByVal currentLine As Integer, ByVal meisaiMaxCount As Integer, _
                         ByVal pageCount As Integer) As Integer

            ' Each call merges fresh copies of the five tables from info.Data. Changes made here,
            ' such as the placeholder rows, stay in these local datasets.
            Dim data As New HtsB05x01MeisaiData '明細データ
            Dim komonsakiInfo As New CmmKomonsakiInfoData '顧問先情報
            Dim basicInfo As New HtsBasicInfoData '基本情報
            Dim b05x01 As New HtsB05x01Data '別表五（一）
            Dim b05x02 As New HtsB05x02Data '別表五（二）

            ' データをセット
            komonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            b05x01.Merge(info.Data.Tables("M_HtsB05x01"))
            data.Merge(info.Data.Tables("M_HtsB05x01Meisai"))
            b05x02.Merge(info.Data.Tables("M_HtsB05x02"))

            'データがない場合には初期行を追加
            If 0 = komonsakiInfo.M_CmmKomonsakiInfo.Count Then
                ' An empty table gets one placeholder row holding only the office and internal IDs
                ' from UserContext. The later (0) lookups then find a row and print empty fields
                ' instead of failing on a missing row.
                Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfo.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                komonsakiInfo.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
            End If
            If 0 = basicInfo.M_HtsBasicInfo.Count Then
                Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = basicInfo.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                basicInfo.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
            End If
            If 0 = b05x01.M_HtsB05x01.Count Then
                Dim row As HtsB05x01Data.M_HtsB05x01Row = b05x01.M_HtsB05x01.NewM_HtsB05x01Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                b05x01.M_HtsB05x01.AddM_HtsB05x01Row(row)
            End If
            If 0 = data.M_HtsB05x01Meisai.Count Then
                ' The placeholder detail row is not counted in meisaiMaxCount, which OutputEdit
                ' took from the unpadded table. With no real detail rows the detail loop therefore
                ' prints nothing.
                Dim row As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow = data.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                row.MeisaiID = Nothing
                data.M_HtsB05x01Meisai.AddM_HtsB05x01MeisaiRow(row)
            End If
            If 0 = b05x02.M_HtsB05x02.Count Then
                Dim row As HtsB05x02Data.M_HtsB05x02Row = b05x02.M_HtsB05x02.NewM_HtsB05x02Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                b05x02.M_HtsB05x02.AddM_HtsB05x02Row(row)
            End If

            '事業年度や氏名をセットする
            EditDataSetB05x01Header(report, komonsakiInfo, basicInfo)

            If 1 = pageCount Then
                '本票
                EditDataSetB05x01(report, b05x01, b05x02)
                ' 23 is the number of detail lines page 1 has when no subtotal is needed.
                ' OutputEdit uses the same limit (fewer than 24 rows) to decide on a single page.
                If meisaiMaxCount <= 23 Then
                    currentLine = EditDataSetB05x01Meisai(report, data, currentLine, meisaiMaxCount, 2, PrintSyoukei.Shinai)
                    EditDataSetB05x01MeisaiFixRow(report, b05x01, data, currentLine, meisaiMaxCount, PrintSyoukei.Shinai)
                Else
                    currentLine = EditDataSetB05x01Meisai(report, data, currentLine, meisaiMaxCount, 2, PrintSyoukei.Suru)
                    EditDataSetB05x01MeisaiFixRow(report, b05x01, data, currentLine, meisaiMaxCount, PrintSyoukei.Suru)
                End If
            Else
                currentLine = EditDataSetB05x01Meisai(report, data, currentLine, meisaiMaxCount, 1, PrintSyoukei.Suru)
            End If

            komonsakiInfo.Dispose()
            basicInfo.Dispose()
            b05x01.Dispose()
            data.Dispose()

            ' The returned value is the index of the first detail row not yet printed; OutputEdit
            ' passes it back in for the next page.
            Return currentLine
        End Function

        ''' <summary>
        ''' 別表五（一）のヘッダーのセット
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="komonsaki">顧問先情報</param>
        ''' <param name="basicInfo">基本情報</param>
        ''' <remarks></remarks>
        Private Sub EditDataSetB05x01Header(ByVal report As EngineBase, ByVal komonsaki As CmmKomonsakiInfoData, ByVal basicInfo As HtsBasicInfoData)

            '事業年度
            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ' Both business-year dates come from UserContext.Komonsaki rather than the dataset,
            ' formatted by HtsReportCommon.CreateDateString with both flags False. This header is
            ' written again on every page.
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))

            '氏名
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            'e-tax以外は以降の処理をしない
            If False = ReportCommonInfo.Instance.Etax Then Return

            ' This field is written through report.Text directly rather than ReportText, so no -S
            ' copy of it is set. It is only reached when ReportCommonInfo.Instance.Etax is True.
            Call report.Text("DEN-TEKIYONENDO", "令七・四・一")


        End Sub

        ''' <summary>
        ''' 別表五（一）のセット
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="b05x01">別表五（一）</param>
        ''' <param name="b05x02">別表五（二）</param>
        ''' <remarks></remarks>
        Private Sub EditDataSetB05x01(ByVal report As EngineBase, ByVal b05x01 As HtsB05x01Data, ByVal b05x02 As HtsB05x02Data)

            ' Every amount here comes from row 0 of the header table, which EditDataSet guarantees
            ' exists. On each line, the movement columns use the pattern without a trailing 0. The
            ' difference column switches to the ##0 pattern when any of that line's inputs is
            ' nonzero, so a line whose movements cancel out (for example 100 at the start and 100
            ' decreased) still gets the ##0 pattern for its zero difference.
            With b05x01.M_HtsB05x01(0)
                '繰越損益金の処理

                '繰越損益金　期首現在利益積立金額
                ReportText(report, "WA-B050-010-01(26)", HtsReportCommon.NRSetFormat(.NKurikoshiKishuTsumitate, "#,###,###,###,###", 19, True))
                '繰越損益金　期中減少
                ReportText(report, "WA-B050-010-02(26)", HtsReportCommon.NRSetFormat(.NKurikoshiKichuGensho, "#,###,###,###,###", 19, True))
                '繰越損益金　期中増加（内書）
                ReportText(report, "WA-B050-010-03(26)-Uchi", HtsReportCommon.NRSetFormat(.NKurikoshiKichuZokaUchi, "#,###,###,###,###", 19, True))
                ' The two 内 markers are printed only when the inner amount is nonzero. The inner
                ' amount itself is written to both the increase -Uchi field and the difference
                ' -Uchi field.
                If 0 <> .KurikoshiKichuZokaUchi Then
                    ReportText(report, "Text_Uchi1", "内")
                    ReportText(report, "Text_Uchi2", "内")
                End If
                '繰越損益金　期中増加
                ReportText(report, "WA-B050-010-03(26)", HtsReportCommon.NRSetFormat(.NKurikoshiKichuZoka, "#,###,###,###,###", 19, True))
                '繰越損益金　差引（内書）
                ReportText(report, "WA-B050-010-04(26)-Uchi", HtsReportCommon.NRSetFormat(.NKurikoshiKichuZokaUchi, "#,###,###,###,###", 19, True))
                '差引
                If 0 = .KurikoshiKishuTsumitate AndAlso _
                   0 = .KurikoshiKichuGensho AndAlso _
                   0 = .KurikoshiKichuZoka Then
                    ReportText(report, "WA-B050-010-04(26)", HtsReportCommon.NRSetFormat(.NKurikoshiSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-04(26)", HtsReportCommon.NRSetFormat(.NKurikoshiSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If

                '納税充当金　期首現在利益積立金額
                ReportText(report, "WA-B050-010-01(27)", HtsReportCommon.NRSetFormat(.NNozeiKishuTsumitate, "#,###,###,###,###", 19, True))
                '納税充当金　期中減少
                ReportText(report, "WA-B050-010-02(27)", HtsReportCommon.NRSetFormat(.NNozeiKichuGensho, "#,###,###,###,###", 19, True))
                '納税充当金　期中増加
                ReportText(report, "WA-B050-010-03(27)", HtsReportCommon.NRSetFormat(.NNozeiKichuZoka, "#,###,###,###,###", 19, True))
                '差引
                If 0 = .NozeiKishuTsumitate AndAlso _
                   0 = .NozeiKichuGensho AndAlso _
                   0 = .NozeiKichuZoka Then
                    ReportText(report, "WA-B050-010-04(27)", HtsReportCommon.NRSetFormat(.NNozeiSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-04(27)", HtsReportCommon.NRSetFormat(.NNozeiSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If

                '未納法人税　期首現在利益積立金額
                ReportText(report, "WA-B050-010-01(28)", HtsReportCommon.NRSetFormat(.NMinoHojinKishuTsumitate, "#,###,###,###,###", 19, True))
                '未納法人税　期中減少
                ReportText(report, "WA-B050-010-02(28)", HtsReportCommon.NRSetFormat(.NMinoHojinKichuGensho, "#,###,###,###,###", 19, True))
                '未納法人税　期中増加　中間
                ReportText(report, "WA-B050-010-03(28)-CHUKAN", HtsReportCommon.NRSetFormat(.NMinoHojinKichuZokaChukan, "#,###,###,###,###", 19, True))
                '未納法人税　期中増加　確定
                ReportText(report, "WA-B050-010-03(28)-KAKUTEI", HtsReportCommon.NRSetFormat(.NMinoHojinKichuZokaKakutei, "#,###,###,###,###", 19, True))
                '差引
                If 0 = .MinoHojinKishuTsumitate AndAlso _
                   0 = .MinoHojinKichuGensho AndAlso _
                   0 = .MinoHojinKichuZokaChukan AndAlso _
                   0 = .MinoHojinKichuZokaKakutei Then
                    ' For the unpaid tax lines the increase is split into interim and final
                    ' amounts. All four inputs must therefore be zero before the difference falls
                    ' back to the pattern without a trailing 0.
                    ReportText(report, "WA-B050-010-04(28)", HtsReportCommon.NRSetFormat(.NMinoHojinSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-04(28)", HtsReportCommon.NRSetFormat(.NMinoHojinSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If

                '未納道府県民税　期首現在利益積立金額
                ReportText(report, "WA-B050-010-01(29)", HtsReportCommon.NRSetFormat(.NMinoDofukenKishuTsumitate, "#,###,###,###,###", 19, True))
                '未納道府県民税　期中減少
                ReportText(report, "WA-B050-010-02(29)", HtsReportCommon.NRSetFormat(.NMinoDofukenKichuGensho, "#,###,###,###,###", 19, True))
                '未納道府県民税　期中増加　中間
                ReportText(report, "WA-B050-010-03(29)-CHUKAN", HtsReportCommon.NRSetFormat(.NMinoDofukenKichuZokaChukan, "#,###,###,###,###", 19, True))
                '未納道府県民税　期中増加　確定
                ReportText(report, "WA-B050-010-03(29)-KAKUTEI", HtsReportCommon.NRSetFormat(.NMinoDofukenKichuZokaKakutei, "#,###,###,###,###", 19, True))
                '差引
                If 0 = .MinoDofukenKishuTsumitate AndAlso _
                   0 = .MinoDofukenKichuGensho AndAlso _
                   0 = .MinoDofukenKichuZokaChukan AndAlso _
                   0 = .MinoDofukenKichuZokaKakutei Then
                    ReportText(report, "WA-B050-010-04(29)", HtsReportCommon.NRSetFormat(.NMinoDofukenSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-04(29)", HtsReportCommon.NRSetFormat(.NMinoDofukenSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If

                '未納市町村民税　期首現在利益積立金額
                ReportText(report, "WA-B050-010-01(30)", HtsReportCommon.NRSetFormat(.NMinoShichosonKishuTsumitate, "#,###,###,###,###", 19, True))
                '未納市町村民税　期中減少
                ReportText(report, "WA-B050-010-02(30)", HtsReportCommon.NRSetFormat(.NMinoShichosonKichuGensho, "#,###,###,###,###", 19, True))
                '未納市町村民税　期中増加　中間
                ReportText(report, "WA-B050-010-03(30)-CHUKAN", HtsReportCommon.NRSetFormat(.NMinoShichosonKichuZokaChukan, "#,###,###,###,###", 19, True))
                '未納市町村民税　期中増加　確定
                ReportText(report, "WA-B050-010-03(30)-KAKUTEI", HtsReportCommon.NRSetFormat(.NMinoShichosonKichuZokaKakutei, "#,###,###,###,###", 19, True))
                '差引
                If 0 = .MinoShichosonKishuTsumitate AndAlso _
                   0 = .MinoShichosonKichuGensho AndAlso _
                   0 = .MinoShichosonKichuZokaChukan AndAlso _
                   0 = .MinoShichosonKichuZokaKakutei Then
                    ReportText(report, "WA-B050-010-04(30)", HtsReportCommon.NRSetFormat(.NMinoShichosonSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-04(30)", HtsReportCommon.NRSetFormat(.NMinoShichosonSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If

                '利益積立金額　差引合計額　期首現在利益積立金額
                ReportText(report, "WA-B050-010-01(31)", HtsReportCommon.NRSetFormat(.NRiekiTsumitateKishuTsumitateTotal, "#,###,###,###,###", 19, True))
                '利益積立金額　差引合計額　期中減少
                ReportText(report, "WA-B050-010-02(31)", HtsReportCommon.NRSetFormat(.NRiekiTsumitateKichuGenshoTotal, "#,###,###,###,###", 19, True))
                '利益積立金額　差引合計額　期中増加
                ReportText(report, "WA-B050-010-03(31)", HtsReportCommon.NRSetFormat(.NRiekiTsumitateKichuZokaTotal, "#,###,###,###,###", 19, True))
                '差引
                If 0 = .RiekiTsumitateKishuTsumitateTotal AndAlso _
                   0 = .RiekiTsumitateKichuGenshoTotal AndAlso _
                   0 = .RiekiTsumitateKichuZokaTotal Then
                    ' The total line applies the same rule to its own total fields, not to the
                    ' individual lines above it.
                    ReportText(report, "WA-B050-010-04(31)", HtsReportCommon.NRSetFormat(.NRiekiTsumitateSashihikiTsumitateTotal, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-04(31)", HtsReportCommon.NRSetFormat(.NRiekiTsumitateSashihikiTsumitateTotal, "#,###,###,###,##0", 19, True))
                End If

            End With

            '資本金等の額
            With b05x01.M_HtsB05x01(0)
                '資本金又は出資金　期首現在資本金等の額
                ReportText(report, "WA-B050-010-T-01(01)", HtsReportCommon.NRSetFormat(.NShihonShusshiKishuTsumitate, "#,###,###,###,###", 19, True))
                '資本金又は出資金　期中減少
                ReportText(report, "WA-B050-010-T-02(01)", HtsReportCommon.NRSetFormat(.NShihonShusshiKichuGensho, "#,###,###,###,###", 19, True))
                '資本金又は出資金　期中増加
                ReportText(report, "WA-B050-010-T-03(01)", HtsReportCommon.NRSetFormat(.NShihonShusshiKichuZoka, "#,###,###,###,###", 19, True))
                '資本金又は出資金　差引
                If 0 = .ShihonShusshiKishuTsumitate AndAlso _
                   0 = .ShihonShusshiKichuGensho AndAlso _
                   0 = .ShihonShusshiKichuZoka Then
                    ' The capital block repeats the same layout using the T- field names. Its two
                    ' その他 lines also print a category text taken from NShihonKbnName1 and
                    ' NShihonKbnName2.
                    ReportText(report, "WA-B050-010-T-04(01)", HtsReportCommon.NRSetFormat(.NShihonShusshiSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-T-04(01)", HtsReportCommon.NRSetFormat(.NShihonShusshiSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If

                '資本準備金　期首現在資本金等の額
                ReportText(report, "WA-B050-010-T-01(02)", HtsReportCommon.NRSetFormat(.NShihonReserveKishuTsumitate, "#,###,###,###,###", 19, True))
                '資本準備金　期中減少
                ReportText(report, "WA-B050-010-T-02(02)", HtsReportCommon.NRSetFormat(.NShihonReserveKichuGensho, "#,###,###,###,###", 19, True))
                '資本準備金　期中増加
                ReportText(report, "WA-B050-010-T-03(02)", HtsReportCommon.NRSetFormat(.NShihonReserveKichuZoka, "#,###,###,###,###", 19, True))
                '資本準備金　差引
                If 0 = .ShihonReserveKishuTsumitate AndAlso _
                   0 = .ShihonReserveKichuGensho AndAlso _
                   0 = .ShihonReserveKichuZoka Then
                    ReportText(report, "WA-B050-010-T-04(02)", HtsReportCommon.NRSetFormat(.NShihonReserveSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-T-04(02)", HtsReportCommon.NRSetFormat(.NShihonReserveSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If

                'その他1（区分）
                ReportText(report, "WA-B050-010-34-KBN", .NShihonKbnName1)
                'その他1　期首現在資本金等の額
                ReportText(report, "WA-B050-010-T-01(03)", HtsReportCommon.NRSetFormat(.NShihonKishuTsumitate1, "#,###,###,###,###", 19, True))
                'その他1　期中減少
                ReportText(report, "WA-B050-010-T-02(03)", HtsReportCommon.NRSetFormat(.NShihonKichuGensho1, "#,###,###,###,###", 19, True))
                'その他1　期中増加
                ReportText(report, "WA-B050-010-T-03(03)", HtsReportCommon.NRSetFormat(.NShihonKichuZoka1, "#,###,###,###,###", 19, True))
                'その他1　差引
                If 0 = .ShihonKishuTsumitate1 AndAlso _
                   0 = .ShihonKichuGensho1 AndAlso _
                   0 = .ShihonKichuZoka1 Then
                    ReportText(report, "WA-B050-010-T-04(03)", HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate1, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-T-04(03)", HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate1, "#,###,###,###,##0", 19, True))
                End If

                'その他2（区分）
                ReportText(report, "WA-B050-010-35-KBN", .NShihonKbnName2)
                'その他2　期首現在資本金等の額
                ReportText(report, "WA-B050-010-T-01(04)", HtsReportCommon.NRSetFormat(.NShihonKishuTsumitate2, "#,###,###,###,###", 19, True))
                'その他2　期中減少
                ReportText(report, "WA-B050-010-T-02(04)", HtsReportCommon.NRSetFormat(.NShihonKichuGensho2, "#,###,###,###,###", 19, True))
                'その他2　期中増加
                ReportText(report, "WA-B050-010-T-03(04)", HtsReportCommon.NRSetFormat(.NShihonKichuZoka2, "#,###,###,###,###", 19, True))
                'その他2　差引
                If 0 = .ShihonKishuTsumitate2 AndAlso _
                   0 = .ShihonKichuGensho2 AndAlso _
                   0 = .ShihonKichuZoka2 Then
                    ReportText(report, "WA-B050-010-T-04(04)", HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate2, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-T-04(04)", HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate2, "#,###,###,###,##0", 19, True))
                End If

                '資本金等の額　差引合計額
                '期首現在資本金等の額
                ReportText(report, "WA-B050-010-T-01(05)", HtsReportCommon.NRSetFormat(.NShihonKishuTsumitateTotal, "#,###,###,###,###", 19, True))
                '期中減少
                ReportText(report, "WA-B050-010-T-02(05)", HtsReportCommon.NRSetFormat(.NShihonKichuGenshoTotal, "#,###,###,###,###", 19, True))
                '期中増加
                ReportText(report, "WA-B050-010-T-03(05)", HtsReportCommon.NRSetFormat(.NShihonKichuZokaTotal, "#,###,###,###,###", 19, True))
                '差引
                If 0 = .ShihonKishuTsumitateTotal AndAlso _
                   0 = .ShihonKichuGenshoTotal AndAlso _
                   0 = .ShihonKichuZokaTotal Then
                    ReportText(report, "WA-B050-010-T-04(05)", HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-T-04(05)", HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If
            End With

        End Sub

        ''' <summary>
        ''' 別表五（一）の項目が変わるときに出力する定型語の編集
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="b05x01">別表五（一）</param>
        ''' <param name="b05x01Meisai">別表五（一）明細</param>
        ''' <param name="currentLine">現在の明細数</param>
        ''' <param name="meisaiMaxCount">明細数</param>
        ''' <remarks></remarks>
        Private Sub EditDataSetB05x01MeisaiFixRow(ByVal report As EngineBase, ByVal b05x01 As HtsB05x01Data, ByVal b05x01Meisai As HtsB05x01MeisaiData, _
                                                  ByVal currentLine As Integer, ByVal meisaiMaxCount As Integer, ByVal syoukeiFlag As PrintSyoukei)
            With b05x01.M_HtsB05x01(0)
                '利益準備金の処理(合計1行)
                ReportText(report, "WA-B050-010-KBN-MEI(01)", FixKamokuName)
                '利益準備金　期首現在利益積立金額
                ReportText(report, "WA-B050-010-01(01)", HtsReportCommon.NRSetFormat(.NRiekiReserveKishuTsumitate, "#,###,###,###,###", 19, True))
                '利益準備金　期中減少
                ReportText(report, "WA-B050-010-02(01)", HtsReportCommon.NRSetFormat(.NRiekiReserveKichuGensho, "#,###,###,###,###", 19, True))
                '利益準備金　期中増加
                ReportText(report, "WA-B050-010-03(01)", HtsReportCommon.NRSetFormat(.NRiekiReserveKichuZoka, "#,###,###,###,###", 19, True))
                '差引
                If 0 = .RiekiReserveKishuTsumitate AndAlso _
                   0 = .RiekiReserveKichuGensho AndAlso _
                   0 = .RiekiReserveKichuZoka Then
                    ReportText(report, "WA-B050-010-04(01)", HtsReportCommon.NRSetFormat(.NRiekiReserveSashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-04(01)", HtsReportCommon.NRSetFormat(.NRiekiReserveSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If
            End With

            If PrintSyoukei.Suru = syoukeiFlag Then
                '本票に出力しきれない明細は小計にまるめる
                For i As Integer = currentLine To meisaiMaxCount - 1
                    With b05x01Meisai.M_HtsB05x01Meisai(i)
                        ' Empty cells become 0 through ConvertDecimal, so they add nothing to the
                        ' totals.
                        besshiSyoukei.KishuTsumitate += ConvertDecimal(.NKishuTsumitate)
                        besshiSyoukei.KichuGensho += ConvertDecimal(.NKichuGensho)
                        besshiSyoukei.KichuZoka += ConvertDecimal(.NKichuZoka)
                        besshiSyoukei.SashihikiTsumitate += ConvertDecimal(.NSashihikiTsumitate)
                    End With
                Next

                ReportText(report, "WA-B050-010-KBN-MEI(24)", FixSyokeiName)
                ReportText(report, "WA-B050-010-01(24)", HtsReportCommon.NRSetFormat(besshiSyoukei.KishuTsumitate, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-010-02(24)", HtsReportCommon.NRSetFormat(besshiSyoukei.KichuGensho, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-010-03(24)", HtsReportCommon.NRSetFormat(besshiSyoukei.KichuZoka, "#,###,###,###,###", 19, True))
                If 0 = besshiSyoukei.KishuTsumitate AndAlso _
                   0 = besshiSyoukei.KichuGensho AndAlso _
                   0 = besshiSyoukei.KichuZoka Then
                    ReportText(report, "WA-B050-010-04(24)", HtsReportCommon.NRSetFormat(besshiSyoukei.SashihikiTsumitate, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-010-04(24)", HtsReportCommon.NRSetFormat(besshiSyoukei.SashihikiTsumitate, "#,###,###,###,##0", 19, True))
                End If

            End If

        End Sub

        ''' <summary>
        ''' 別表五（一）明細のセット
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="b05x01Meisai">別表五（一）明細</param>
        ''' <param name="currentLine">現在の明細数</param>
        ''' <param name="meisaiMaxCount">明細数</param>
        ''' <remarks></remarks>
        Private Function EditDataSetB05x01Meisai(ByVal report As EngineBase, ByVal b05x01Meisai As HtsB05x01MeisaiData, _
                                  ByVal currentLine As Integer, ByVal meisaiMaxCount As Integer, _
                                  ByVal offset As Integer, ByVal syoukeiFlag As PrintSyoukei) As Integer
            ' endRow is the index in the whole table where this page's printing stops (exclusive).
            ' start keeps the index where the page began.
            Dim endRow As Integer        ' 明細行数
            If meisaiMaxCount <= 23 Then
                endRow = meisaiMaxCount
            Else
                '１ページ目であれば
                If 2 = offset Then
                    endRow = 22
                Else    '２ページ目以降であれば
                    '現在の明細数 + 24 < 合計の明細数 ならば 現在の明細数 + 24
                    '現在の明細数 + 24 > 合計の明細数 ならば 合計の明細数
                    If meisaiMaxCount < (currentLine + PageRowCount) Then
                        endRow = meisaiMaxCount         ' このページの行数
                    Else
                        endRow = (currentLine + PageRowCount)
                    End If
                End If
            End If

            Dim start As Integer = currentLine
            Dim i As Integer = 0
            Dim lineNumber As String
            ' i counts lines on the page and gives the line number i + offset. currentLine indexes
            ' the table and advances once per printed row.
            For i = 0 To (endRow - start - 1)
                With b05x01Meisai.M_HtsB05x01Meisai(currentLine)
                    ' Field names are the base name plus a two-digit line number. For example,
                    ' offset 1 with i = 0 gives WA-B050-010-01(01).
                    lineNumber = (i + offset).ToString("00")

                    '各項目にデータをセット
                    '項目
                    ReportText(report, "WA-B050-010-KBN-MEI(" & lineNumber & ")", .NKbnName)
                    '期首現在利益積立金額
                    ReportText(report, "WA-B050-010-01(" & lineNumber & ")", HtsReportCommon.NRSetFormat(.NKishuTsumitate, "#,###,###,###,###", 19, True))
                    '期中減少
                    ReportText(report, "WA-B050-010-02(" & lineNumber & ")", HtsReportCommon.NRSetFormat(.NKichuGensho, "#,###,###,###,###", 19, True))
                    '期中増加
                    ReportText(report, "WA-B050-010-03(" & lineNumber & ")", HtsReportCommon.NRSetFormat(.NKichuZoka, "#,###,###,###,###", 19, True))
                    '差引
                    If 0 = .KishuTsumitate AndAlso _
                       0 = .KichuGensho AndAlso _
                       0 = .KichuZoka Then
                        ReportText(report, "WA-B050-010-04(" & lineNumber & ")", HtsReportCommon.NRSetFormat(.NSashihikiTsumitate, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(report, "WA-B050-010-04(" & lineNumber & ")", HtsReportCommon.NRSetFormat(.NSashihikiTsumitate, "#,###,###,###,##0", 19, True))
                    End If

                    currentLine += 1

                    If meisaiMaxCount = currentLine Then
                        If PrintSyoukei.Suru = syoukeiFlag Then
                            If i < 23 Then
                                Call OutputbesshiSyoukei(report, (i + 1))
                            End If
                        End If
                        Exit For
                    End If
                End With
            Next

            If meisaiMaxCount = currentLine AndAlso PrintSyoukei.Suru = syoukeiFlag Then
                If (endRow - start) = 0 Then
                    Call OutputbesshiSyoukei(report, i)
                End If
            End If

            Return currentLine
        End Function

        ''' <summary>
        ''' 項目に値を渡す
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="objname">項目名</param>
        ''' <param name="value">設定値</param>
        ''' <remarks></remarks>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            ' Every value is written twice: to the field and to the same name with -S appended.
            ' Both copies therefore hold the same value, whichever layers OutputEdit selected.
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub

        ''' <summary>
        ''' Decimal型への変換
        ''' </summary>
        ''' <param name="objectInteger">変換する値</param>
        ''' <returns>変換後の値</returns>
        ''' <remarks></remarks>
        Private Function ConvertDecimal(ByVal objectInteger As Object) As Decimal
            ' DBNull and Nothing both give 0, because Nothing converted to Decimal is 0. Any other
            ' value goes through CType, so a value that cannot be converted to Decimal raises an
            ' exception instead of returning 0.
            If (objectInteger Is System.DBNull.Value OrElse objectInteger Is Nothing) Then
                Return Nothing
            End If
            Return CType(objectInteger, Decimal)
        End Function


        ''' <summary>
        ''' 別紙小計の出力
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="meisairow">出力済みの明細行数</param>
        ''' <remarks></remarks>
        Private Sub OutputbesshiSyoukei(ByVal report As EngineBase, ByVal meisairow As Integer)
            Dim lineNumber As String = (meisairow + 1).ToString("00")

            ReportText(report, "WA-B050-010-KBN-MEI(" & lineNumber & ")", FixSyokeiName)
            '期首現在利益積立金額
            ReportText(report, "WA-B050-010-01(" & lineNumber & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KishuTsumitate, "#,###,###,###,###", 19, True))
            '期中減少
            ReportText(report, "WA-B050-010-02(" & lineNumber & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KichuGensho, "#,###,###,###,###", 19, True))
            '期中増加
            ReportText(report, "WA-B050-010-03(" & lineNumber & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KichuZoka, "#,###,###,###,###", 19, True))

            '差引
            If 0 = Me.besshiSyoukei.KishuTsumitate AndAlso _
               0 = Me.besshiSyoukei.KichuGensho AndAlso _
               0 = Me.besshiSyoukei.KichuZoka Then
                ' Uses the same rule as the detail rows: the difference takes the ##0 pattern only
                ' when one of the three summed movement totals is nonzero.
                ReportText(report, "WA-B050-010-04(" & lineNumber & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.SashihikiTsumitate, "#,###,###,###,###", 19, True))
            Else
                ReportText(report, "WA-B050-010-04(" & lineNumber & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.SashihikiTsumitate, "#,###,###,###,##0", 19, True))
            End If
        End Sub

#End Region

    End Class

End Namespace
