#Region " Imports "
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
#End Region

Namespace Pap05.Hts.Report2025
<ClassVersion("11.3.0")>
Public Class HtsB05x01DenEdit
    Inherits EditBase


#Region " Constants "

    ''' <summary>クラス名</summary>
    Private Const ClassName As String = "HtsB05x01DenEdit"

    ''' <summary>
    ''' 利益準備金固定名称
    ''' </summary>
    Private Const FixKamokuName As String = " 利　益　準　備　金"

    ''' <summary>
    ''' ページ最大行数
    ''' </summary>
    Private Const PageRowCount As Integer = 19

#End Region

#Region " Private Structure "

    ''' <summary>
    ''' 小計
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure Syoukei
        ''' <summary>
        ''' Accumulator for one subtotal row: the amount fields are added to row by row and printed
        ''' with the same number patterns as detail rows, and SyoukeiName fills the name column of
        ''' that row.
        ''' </summary>
        Public SyoukeiName As String
        Public KishuTsumitate As Decimal
        Public KichuGensho As Decimal
        Public KichuZoka As Decimal
        Public EkikinZogen As Decimal
        Public SashihikiTsumitate As Decimal

        ''' <summary>
        ''' Sets the amount fields to zero (Nothing on a Decimal is 0) but keeps SyoukeiName;
        ''' OutputEdit calls it on besshiSyoukei before the page loop so the carried-over sums start
        ''' from zero.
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

#Region " Enum "

    ''' <summary>
    ''' 小計
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum PrintSyoukei
        ' 小計行の印刷
        Suru            ' する
        ''' <summary>
        ''' Suru makes the page-1 path sum and print the carried-over subtotal row; Shinai is passed
        ''' when everything fits on one page, so that row is skipped.
        ''' </summary>
        Shinai          ' しない
    End Enum

#End Region

#Region " Private Member "

    ''' <summary>別紙小計</summary>
    Private besshiSyoukei As Syoukei

    ''' <summary>
    ''' Holds only the detail rows that GetShukei did not assign to a group total; EditDataSet pages
    ''' through it by index, and when it is empty EditDataSet adds one placeholder row with MeisaiID
    ''' 0, so the single page still prints one detail line.
    ''' </summary>
    Private B05x01M2 As HtsB05x01MeisaiData = New HtsB05x01MeisaiData

    ''' <summary>
    ''' Group totals for the fixed rows (22), (23) and (24) on page 1; GetShukei sets their names
    ''' and adds to their amounts, and EditDataSetB05x01MeisaiFixRow prints them.
    ''' </summary>
    Private shukei22 As Syoukei
    Private shukei23 As Syoukei
    Private shukei24 As Syoukei

#End Region

#Region " Public Method "

    ''' <summary>
    ''' 帳票EDIT処理
    ''' </summary>
    ''' <param name="Report">帳票制御クラス</param>
    ''' <param name="info">グループ情報/ラインデータ</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' データ取得
        Dim b05x01 As HtsB05x01MeisaiData = Nothing
        b05x01 = New HtsB05x01MeisaiData
        Dim basicInfo As HtsBasicInfoData = Nothing
        basicInfo = New HtsBasicInfoData

        ' currentLen carries the index of the next B05x01M2 row from one page to the next; it
        ' starts at 0 and each EditDataSet call returns it advanced by the rows it printed.
        Dim currentLen As Integer = 0
        Dim layerStr As String
        Dim maxLen As Integer = 0

        ' ベースデータ取得
        b05x01.Merge(info.Data.Tables("M_HtsB05x01Meisai"))
        basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))

        ' 小計取得 
        maxLen = GetShukei(info)

        ' 別紙小計初期化
        Me.besshiSyoukei.Reset()

        ' The Hyou print kind sets nothing in the Select below, so LayerSet receives this empty
        ' string for it.
        layerStr = String.Empty

        ' Only the Den print kind picks a layer set: B,C when IsShukushoLayer finds a reserve
        ' amount outside its bounds, otherwise A,C.
        Select Case ReportCommonInfo.Instance.PrintSyurui
            Case PrintSyurui.Hyou

            Case PrintSyurui.Den
                If IsShukushoLayer(info.Data) Then
                    layerStr = "B,C"
                Else
                    layerStr = "A,C"
                End If

        End Select


        ' 出力 
        For pageCount As Integer = 1 To maxLen
            ' Each pass opens CORHT510, fills it and closes it in Finally, so a failure while
            ' editing one page still closes that form before the exception leaves the loop.
            Report.FormOpen("CORHT510", False)
            Try
                ' The same layer string chosen before the loop is applied to every page.
                Report.LayerSet(layerStr)

                ' 位置指定
                PositionSetting(Report, info)

                ' 帳票編集
                currentLen = EditDataSet(Report, info, currentLen, pageCount, maxLen)

                ' When ReportCommonInfo.Instance.Etax is true, a fixed string goes into
                ' DEN-TEKIYONENDO on each page after the other fields are written.
                If Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
                    Report.Text("DEN-TEKIYONENDO", "令七・四・一")
                End If
            Finally
                Report.FormClose()
            End Try


        Next

    End Sub

    ''' <summary>
    ''' 縮小レイヤを表示するか判定
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShukushoLayer(ByVal ds As System.Data.DataSet) As Boolean

        ' The allowed range is -999,999,999 to 9,999,999,999 inclusive; for example an opening
        ' amount of 10,000,000,000 or a decrease of -1,000,000,000 lies outside it.
        Const Max As Decimal = 9999999999D
        Const Min As Decimal = -999999999

        Dim b05x01 As HtsB05x01Data = Nothing
        Dim b05x01Meisai As HtsB05x01MeisaiData = Nothing
        b05x01 = New HtsB05x01Data
        b05x01Meisai = New HtsB05x01MeisaiData

        ' ベースデータ取得
        b05x01.Merge(ds.Tables("M_HtsB05x01"))
        b05x01Meisai.Merge(ds.Tables("M_HtsB05x01Meisai"))

        ' Defaults to False, so a data set with no summary row or no detail rows keeps the A,C
        ' layer set whatever its amounts are.
        IsShukushoLayer = False
        If b05x01.M_HtsB05x01.Count > 0 AndAlso b05x01Meisai.M_HtsB05x01Meisai.Count > 0 Then
            ' Only the first summary row is checked.
            IsShukushoLayer = IsOutGakuLengthOther(Max, Min, b05x01.M_HtsB05x01(0), b05x01Meisai.M_HtsB05x01Meisai)
        End If

        ' Both temporary data sets are disposed after the result has already been assigned to the
        ' function name.
        b05x01.Dispose()
        b05x01Meisai.Dispose()

    End Function

    ''' <summary>
    ''' Tests only the opening, decrease and increase reserve amounts of the summary row against the
    ''' bounds and returns True at the first one outside; the difference amount is not tested.
    ''' </summary>
    Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal _
                                    , ByVal rowHts05x01 As HtsB05x01Data.M_HtsB05x01Row _
                                    , ByVal rowHts05x01Meisai As HtsB05x01MeisaiData.M_HtsB05x01MeisaiDataTable) As Boolean
        ' 以下記入欄
        With rowHts05x01
            '７．　利益準備金
            ' （１）　期首積立額
            If limitMaxVal < .RiekiReserveKishuTsumitate OrElse .RiekiReserveKishuTsumitate < limitMinVal Then
                Return True
            End If
            ' （２）　期中減少額
            If limitMaxVal < .RiekiReserveKichuGensho OrElse .RiekiReserveKichuGensho < limitMinVal Then
                Return True
            End If
            ' （３）　期中増加額
            If limitMaxVal < .RiekiReserveKichuZoka OrElse .RiekiReserveKichuZoka < limitMinVal Then
                Return True
            End If

        End With

        ' Reached only when all three amounts lie within the bounds; a value equal to a bound
        ' passes, because both tests use strict comparisons.
        Return False

    End Function


    ''' <summary>
    ''' 帳票出力処理
    ''' </summary>
    ''' <param name="report">EngineBase</param>
    ''' <param name="info">OutputInfoItem</param>
    ''' <returns>処理結果</returns>
    ''' <remarks></remarks>
    Public Function EditDataSet(ByVal Report As EngineBase _
                                 , ByVal info As OutputInfoItem _
                                 , ByVal currentLine As Integer _
                                 , ByVal pageCount As Integer _
                                 , ByVal pageMaxCount As Integer) As Integer

        ' データ取得
        Dim basicInfo As HtsBasicInfoData = Nothing
        ' Each call merges fresh copies of M_HtsBasicInfo, M_HtsB05x01 and M_HtsB05x02 from
        ' info.Data, while detail rows come from the B05x01M2 field that GetShukei filled once
        ' before the page loop.
        Dim b05x01 As HtsB05x01Data = Nothing
        Dim b05x02 As HtsB05x02Data = Nothing

        basicInfo = New HtsBasicInfoData
        b05x01 = New HtsB05x01Data
        b05x02 = New HtsB05x02Data

        ' ベースデータ取得
        basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
        b05x01.Merge(info.Data.Tables("M_HtsB05x01"))
        b05x02.Merge(info.Data.Tables("M_HtsB05x02"))

        Dim row As HtsBasicInfoData.M_HtsBasicInfoRow
        ' Empty tables get a placeholder row keyed only by JimushoID and NaibuID, so the later (0)
        ' indexing in EditDataSetB05x01 and EditDataSetB05x01MeisaiFixRow always has a row to
        ' read.
        If 0 = basicInfo.M_HtsBasicInfo.Count Then
            row = basicInfo.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            basicInfo.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
        End If

        If 0 = b05x01.M_HtsB05x01.Count Then
            Dim mainRow As HtsB05x01Data.M_HtsB05x01Row
            mainRow = b05x01.M_HtsB05x01.NewM_HtsB05x01Row
            mainRow.JimushoID = UserContext.JimushoID
            mainRow.NaibuID = UserContext.Komonsaki.NaibuID
            b05x01.M_HtsB05x01.AddM_HtsB05x01Row(mainRow)
        End If

        ' The detail placeholder goes into the B05x01M2 field rather than a local copy; with no
        ' copied rows GetShukei returned one page, so this row becomes the single detail line in
        ' row (02).
        If 0 = B05x01M2.M_HtsB05x01Meisai.Count Then
            Dim meisaiRow As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow
            meisaiRow = B05x01M2.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow
            meisaiRow.JimushoID = UserContext.JimushoID
            meisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
            meisaiRow.MeisaiID = 0
            B05x01M2.M_HtsB05x01Meisai.AddM_HtsB05x01MeisaiRow(meisaiRow)
        End If

        If 0 = b05x02.M_HtsB05x02.Count Then
            Dim b05x02Row As HtsB05x02Data.M_HtsB05x02Row
            b05x02Row = b05x02.M_HtsB05x02.NewM_HtsB05x02Row
            b05x02Row.JimushoID = UserContext.JimushoID
            b05x02Row.NaibuID = UserContext.Komonsaki.NaibuID
            b05x02.M_HtsB05x02.AddM_HtsB05x02Row(b05x02Row)
        End If

        ' Header fields are written on every page, not only the first.
        EditDataSetB05x01Header(Report)

        ' Page 1 carries the summary section, detail rows from (02), the fixed reserve row in (01)
        ' and the subtotal rows (21) to (24); later pages carry only detail rows from (03).
        If 1 = pageCount Then
            EditDataSetB05x01(Report, b05x01, b05x02)

            ' With a single page all copied rows fit (at most 19), so no carried-over subtotal is
            ' summed or printed; for example 19 copied rows fill (02) to (20).
            If 1 = pageMaxCount Then
                ' ページ最大数が1の場合
                currentLine = EditDataSetB05x01Meisai(Report, B05x01M2, currentLine, 2, PrintSyoukei.Shinai, pageCount, pageMaxCount)
                ' 利益準備金表示
                EditDataSetB05x01MeisaiFixRow(Report, b05x01, B05x01M2, currentLine, PrintSyoukei.Shinai)
            Else
                ' With several pages the first 19 rows go to (02) to (20), and the next call sums
                ' rows 19 onward into besshiSyoukei for (21); with 45 rows it sums rows 19 to 44.
                currentLine = EditDataSetB05x01Meisai(Report, B05x01M2, currentLine, 2, PrintSyoukei.Suru, pageCount, pageMaxCount)
                ' 利益準備金表示
                EditDataSetB05x01MeisaiFixRow(Report, b05x01, B05x01M2, currentLine, PrintSyoukei.Suru)
            End If
        Else
            ' Continuation pages start at (03) and resume from the index returned for the previous
            ' page; with 45 rows, page 2 of 3 prints rows 19 to 37 in (03) to (21).
            currentLine = EditDataSetB05x01Meisai(Report, B05x01M2, currentLine, 3, PrintSyoukei.Suru, pageCount, pageMaxCount)
        End If

        basicInfo.Dispose()
        b05x01.Dispose()

        ' The returned index is where the next page resumes in B05x01M2.
        Return currentLine
    End Function

    ''' <summary>
    ''' The two period fields come from the Komonsaki FromJigyoNendo and ToJigyoNendo through
    ''' CreateDateString, and the name field from Komonsaki.Name; each goes through ReportText, so
    ''' the -S fields get the same text.
    ''' </summary>
    Private Sub EditDataSetB05x01Header(ByVal report As Framework.Report.Engine.EngineBase)
        ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
    End Sub

    ''' <summary>
    ''' Writes the fixed summary section from the single M_HtsB05x01 row: for each line the movement
    ''' columns use the all-# pattern, and the difference column switches to the pattern ending in 0
    ''' unless every amount on that line is zero.
    ''' </summary>
    Private Sub EditDataSetB05x01(ByVal report As Framework.Report.Engine.EngineBase, ByVal b05x01 As HtsB05x01Data, ByVal b05x02 As HtsB05x02Data)

        ' Row 0 exists here because EditDataSet, this method's only caller, adds a placeholder
        ' when the table is empty.
        Dim mainRow As HtsB05x01Data.M_HtsB05x01Row = b05x01.M_HtsB05x01(0)

        ' 以下記入欄
        ReportText(report, "WA-B050-010-01(26)", HtsReportCommon.NRSetFormat(mainRow.NKurikoshiKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(26)", HtsReportCommon.NRSetFormat(mainRow.NKurikoshiKichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(26)-Uchi", HtsReportCommon.NRSetFormat(mainRow.NKurikoshiKichuZokaUchi, "#,###,###,###,###", PageRowCount, True))

        ' The two 内 labels are written only when the KurikoshiKichuZokaUchi amount is nonzero;
        ' otherwise nothing is written to them.
        If mainRow.KurikoshiKichuZokaUchi <> 0 Then
            ReportText(report, "Text_Uchi1", "内")
            ReportText(report, "Text_Uchi2", "内")
        End If

        ReportText(report, "WA-B050-010-03(26)", HtsReportCommon.NRSetFormat(mainRow.NKurikoshiKichuZoka, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-04(26)-Uchi", HtsReportCommon.NRSetFormat(mainRow.NKurikoshiKichuZokaUchi, "#,###,###,###,###", PageRowCount, True))

        ' Worked case: opening 500, decrease 500, increase 0 and difference 0 includes a nonzero
        ' amount, so the difference takes the pattern ending in 0; only a line where all amounts
        ' are zero keeps the all-# pattern.
        If ConvertDecimal(mainRow.NKurikoshiKishuTsumitate) = 0 AndAlso _
           ConvertDecimal(mainRow.NKurikoshiKichuGensho) = 0 AndAlso _
           ConvertDecimal(mainRow.NKurikoshiKichuZoka) = 0 AndAlso _
           ConvertDecimal(mainRow.NKurikoshiSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-04(26)", HtsReportCommon.NRSetFormat(mainRow.NKurikoshiSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(26)", HtsReportCommon.NRSetFormat(mainRow.NKurikoshiSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-01(27)", HtsReportCommon.NRSetFormat(mainRow.NNozeiKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(27)", HtsReportCommon.NRSetFormat(mainRow.NNozeiKichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(27)", HtsReportCommon.NRSetFormat(mainRow.NNozeiKichuZoka, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NNozeiKishuTsumitate) = 0 AndAlso _
           ConvertDecimal(mainRow.NNozeiKichuGensho) = 0 AndAlso _
           ConvertDecimal(mainRow.NNozeiKichuZoka) = 0 AndAlso _
           ConvertDecimal(mainRow.NNozeiSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-04(27)", HtsReportCommon.NRSetFormat(mainRow.NNozeiSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(27)", HtsReportCommon.NRSetFormat(mainRow.NNozeiSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-01(28)", HtsReportCommon.NRSetFormat(mainRow.NMinoHojinKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(28)", HtsReportCommon.NRSetFormat(mainRow.NMinoHojinKichuGensho, "#,###,###,###,###", PageRowCount, True))
        ' The (28), (29) and (30) lines split the increase into CHUKAN and KAKUTEI fields, and
        ' both take part in the all-zero test for their difference column.
        ReportText(report, "WA-B050-010-03(28)-CHUKAN", HtsReportCommon.NRSetFormat(mainRow.NMinoHojinKichuZokaChukan, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(28)-KAKUTEI", HtsReportCommon.NRSetFormat(mainRow.NMinoHojinKichuZokaKakutei, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NMinoHojinKishuTsumitate) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoHojinKichuGensho) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoHojinKichuZokaChukan) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoHojinKichuZokaKakutei) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoHojinSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-04(28)", HtsReportCommon.NRSetFormat(mainRow.NMinoHojinSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(28)", HtsReportCommon.NRSetFormat(mainRow.NMinoHojinSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-01(29)", HtsReportCommon.NRSetFormat(mainRow.NMinoDofukenKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(29)", HtsReportCommon.NRSetFormat(mainRow.NMinoDofukenKichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(29)-CHUKAN", HtsReportCommon.NRSetFormat(mainRow.NMinoDofukenKichuZokaChukan, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(29)-KAKUTEI", HtsReportCommon.NRSetFormat(mainRow.NMinoDofukenKichuZokaKakutei, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NMinoDofukenKishuTsumitate) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoDofukenKichuGensho) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoDofukenKichuZokaChukan) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoDofukenKichuZokaKakutei) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoDofukenSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-04(29)", HtsReportCommon.NRSetFormat(mainRow.NMinoDofukenSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(29)", HtsReportCommon.NRSetFormat(mainRow.NMinoDofukenSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-01(30)", HtsReportCommon.NRSetFormat(mainRow.NMinoShichosonKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(30)", HtsReportCommon.NRSetFormat(mainRow.NMinoShichosonKichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(30)-CHUKAN", HtsReportCommon.NRSetFormat(mainRow.NMinoShichosonKichuZokaChukan, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(30)-KAKUTEI", HtsReportCommon.NRSetFormat(mainRow.NMinoShichosonKichuZokaKakutei, "#,###,###,###,###", PageRowCount, True))
        If ConvertDecimal(mainRow.NMinoShichosonKishuTsumitate) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoShichosonKichuGensho) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoShichosonKichuZokaChukan) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoShichosonKichuZokaKakutei) = 0 AndAlso _
           ConvertDecimal(mainRow.NMinoShichosonSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-04(30)", HtsReportCommon.NRSetFormat(mainRow.NMinoShichosonSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(30)", HtsReportCommon.NRSetFormat(mainRow.NMinoShichosonSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-01(31)", HtsReportCommon.NRSetFormat(mainRow.NRiekiTsumitateKishuTsumitateTotal, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(31)", HtsReportCommon.NRSetFormat(mainRow.NRiekiTsumitateKichuGenshoTotal, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(31)", HtsReportCommon.NRSetFormat(mainRow.NRiekiTsumitateKichuZokaTotal, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NRiekiTsumitateKishuTsumitateTotal) = 0 AndAlso _
           ConvertDecimal(mainRow.NRiekiTsumitateKichuGenshoTotal) = 0 AndAlso _
           ConvertDecimal(mainRow.NRiekiTsumitateKichuZokaTotal) = 0 AndAlso _
           ConvertDecimal(mainRow.NRiekiTsumitateSashihikiTsumitateTotal) = 0 Then
            ReportText(report, "WA-B050-010-04(31)", HtsReportCommon.NRSetFormat(mainRow.NRiekiTsumitateSashihikiTsumitateTotal, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(31)", HtsReportCommon.NRSetFormat(mainRow.NRiekiTsumitateSashihikiTsumitateTotal, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-T-01(01)", HtsReportCommon.NRSetFormat(mainRow.NShihonShusshiKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-02(01)", HtsReportCommon.NRSetFormat(mainRow.NShihonShusshiKichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-03(01)", HtsReportCommon.NRSetFormat(mainRow.NShihonShusshiKichuZoka, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NShihonShusshiKishuTsumitate) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonShusshiKichuGensho) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonShusshiKichuZoka) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonShusshiSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-T-04(01)", HtsReportCommon.NRSetFormat(mainRow.NShihonShusshiSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-T-04(01)", HtsReportCommon.NRSetFormat(mainRow.NShihonShusshiSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-T-01(02)", HtsReportCommon.NRSetFormat(mainRow.NShihonReserveKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-02(02)", HtsReportCommon.NRSetFormat(mainRow.NShihonReserveKichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-03(02)", HtsReportCommon.NRSetFormat(mainRow.NShihonReserveKichuZoka, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NShihonReserveKishuTsumitate) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonReserveKichuGensho) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonReserveKichuZoka) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonReserveSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-T-04(02)", HtsReportCommon.NRSetFormat(mainRow.NShihonReserveSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-T-04(02)", HtsReportCommon.NRSetFormat(mainRow.NShihonReserveSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ' The KBN name fields of the (03) and (04) lines receive the row's name values as they
        ' are, without number formatting.
        ReportText(report, "WA-B050-010-34-KBN", mainRow.NShihonKbnName1)
        ReportText(report, "WA-B050-010-T-01(03)", HtsReportCommon.NRSetFormat(mainRow.NShihonKishuTsumitate1, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-02(03)", HtsReportCommon.NRSetFormat(mainRow.NShihonKichuGensho1, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-03(03)", HtsReportCommon.NRSetFormat(mainRow.NShihonKichuZoka1, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NShihonKishuTsumitate1) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonKichuGensho1) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonKichuZoka1) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonSashihikiTsumitate1) = 0 Then
            ReportText(report, "WA-B050-010-T-04(03)", HtsReportCommon.NRSetFormat(mainRow.NShihonSashihikiTsumitate1, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-T-04(03)", HtsReportCommon.NRSetFormat(mainRow.NShihonSashihikiTsumitate1, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-35-KBN", mainRow.NShihonKbnName2)
        ReportText(report, "WA-B050-010-T-01(04)", HtsReportCommon.NRSetFormat(mainRow.NShihonKishuTsumitate2, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-02(04)", HtsReportCommon.NRSetFormat(mainRow.NShihonKichuGensho2, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-03(04)", HtsReportCommon.NRSetFormat(mainRow.NShihonKichuZoka2, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NShihonKishuTsumitate2) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonKichuGensho2) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonKichuZoka2) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonSashihikiTsumitate2) = 0 Then
            ReportText(report, "WA-B050-010-T-04(04)", HtsReportCommon.NRSetFormat(mainRow.NShihonSashihikiTsumitate2, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-T-04(04)", HtsReportCommon.NRSetFormat(mainRow.NShihonSashihikiTsumitate2, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-T-01(05)", HtsReportCommon.NRSetFormat(mainRow.NShihonKishuTsumitateTotal, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-02(05)", HtsReportCommon.NRSetFormat(mainRow.NShihonKichuGenshoTotal, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-T-03(05)", HtsReportCommon.NRSetFormat(mainRow.NShihonKichuZokaTotal, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NShihonKishuTsumitateTotal) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonKichuGenshoTotal) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonKichuZokaTotal) = 0 AndAlso _
           ConvertDecimal(mainRow.NShihonSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-T-04(05)", HtsReportCommon.NRSetFormat(mainRow.NShihonSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-T-04(05)", HtsReportCommon.NRSetFormat(mainRow.NShihonSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

    End Sub

    ''' <summary>
    ''' Fills the page-1 fixed rows: (01) with the FixKamokuName label and the summary row's reserve
    ''' amounts, (21) with the carried-over subtotal when syoukeiFlag is Suru, and (22) to (24) with
    ''' the group totals from GetShukei.
    ''' </summary>
    Private Sub EditDataSetB05x01MeisaiFixRow(ByVal report As Framework.Report.Engine.EngineBase, _
                                              ByVal b05x01 As HtsB05x01Data, _
                                              ByVal B05x01M2 As HtsB05x01MeisaiData, _
                                              ByVal currentLine As Integer, _
                                              ByVal syoukeiFlag As PrintSyoukei)

        Dim mainRow As HtsB05x01Data.M_HtsB05x01Row = b05x01.M_HtsB05x01(0)

        ' 以下固定行
        ReportText(report, "WA-B050-010-KBN-MEI(01)", FixKamokuName)
        ReportText(report, "WA-B050-010-01(01)", HtsReportCommon.NRSetFormat(mainRow.NRiekiReserveKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(01)", HtsReportCommon.NRSetFormat(mainRow.NRiekiReserveKichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(01)", HtsReportCommon.NRSetFormat(mainRow.NRiekiReserveKichuZoka, "#,###,###,###,###", PageRowCount, True))

        If ConvertDecimal(mainRow.NRiekiReserveKishuTsumitate) = 0 AndAlso _
           ConvertDecimal(mainRow.NRiekiReserveKichuGensho) = 0 AndAlso _
           ConvertDecimal(mainRow.NRiekiReserveKichuZoka) = 0 AndAlso _
           ConvertDecimal(mainRow.NRiekiReserveSashihikiTsumitate) = 0 Then
            ReportText(report, "WA-B050-010-04(01)", HtsReportCommon.NRSetFormat(mainRow.NRiekiReserveSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(01)", HtsReportCommon.NRSetFormat(mainRow.NRiekiReserveSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If


        ' The subtotal covers every B05x01M2 row past the first page, from index PageRowCount (19)
        ' to Count - 1; with 20 rows it is row 19 alone. The sums stay in besshiSyoukei so the
        ' last page can print the same figures.
        If syoukeiFlag = PrintSyoukei.Suru Then
            ' 別紙小計
            Me.besshiSyoukei.SyoukeiName = "別紙小計"
            ' With 19 rows or fewer the range is empty and the sums keep the zeros set by Reset.
            For i As Integer = PageRowCount To (B05x01M2.M_HtsB05x01Meisai.Count - 1)
                Dim row01x01Meisai As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow = B05x01M2.M_HtsB05x01Meisai(i)

                ' Amounts go through ConvertDecimal, so DBNull or Nothing cells add 0.
                Me.besshiSyoukei.KishuTsumitate += ConvertDecimal(row01x01Meisai.NKishuTsumitate)
                Me.besshiSyoukei.KichuGensho += ConvertDecimal(row01x01Meisai.NKichuGensho)
                Me.besshiSyoukei.KichuZoka += ConvertDecimal(row01x01Meisai.NKichuZoka)
                Me.besshiSyoukei.SashihikiTsumitate += ConvertDecimal(row01x01Meisai.NSashihikiTsumitate)
            Next
            ' SyoukeiName is assigned just above on each Suru call, so this label does not depend
            ' on Reset, which leaves the name alone.
            ReportText(report, "WA-B050-010-KBN-MEI(21)", Me.besshiSyoukei.SyoukeiName)
            ReportText(report, "WA-B050-010-01(21)", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KishuTsumitate, "#,###,###,###,###", PageRowCount, True))
            ReportText(report, "WA-B050-010-02(21)", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KichuGensho, "#,###,###,###,###", PageRowCount, True))
            ReportText(report, "WA-B050-010-03(21)", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KichuZoka, "#,###,###,###,###", PageRowCount, True))
            If Me.besshiSyoukei.KishuTsumitate = 0 AndAlso _
               Me.besshiSyoukei.KichuGensho = 0 AndAlso _
               Me.besshiSyoukei.KichuZoka = 0 AndAlso _
               Me.besshiSyoukei.SashihikiTsumitate = 0 Then
                ReportText(report, "WA-B050-010-04(21)", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.SashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
            Else
                ReportText(report, "WA-B050-010-04(21)", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.SashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
            End If

        End If

        '団体区分 法人、道府県、市町村
        ReportText(report, "WA-B050-010-KBN-MEI(22)", shukei22.SyoukeiName)
        ' The group rows are printed whatever syoukeiFlag is, so they appear on page 1 even when
        ' everything fits on one page.
        ReportText(report, "WA-B050-010-01(22)", HtsReportCommon.NRSetFormat(shukei22.KishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(22)", HtsReportCommon.NRSetFormat(shukei22.KichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(22)", HtsReportCommon.NRSetFormat(shukei22.KichuZoka, "#,###,###,###,###", PageRowCount, True))
        If shukei22.KishuTsumitate = 0 AndAlso _
           shukei22.KichuGensho = 0 AndAlso _
           shukei22.KichuZoka = 0 AndAlso _
           shukei22.SashihikiTsumitate = 0 Then
            ReportText(report, "WA-B050-010-04(22)", HtsReportCommon.NRSetFormat(shukei22.SashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(22)", HtsReportCommon.NRSetFormat(shukei22.SashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-KBN-MEI(23)", shukei23.SyoukeiName)
        ReportText(report, "WA-B050-010-01(23)", HtsReportCommon.NRSetFormat(shukei23.KishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(23)", HtsReportCommon.NRSetFormat(shukei23.KichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(23)", HtsReportCommon.NRSetFormat(shukei23.KichuZoka, "#,###,###,###,###", PageRowCount, True))
        If shukei23.KishuTsumitate = 0 AndAlso _
           shukei23.KichuGensho = 0 AndAlso _
           shukei23.KichuZoka = 0 AndAlso _
           shukei23.SashihikiTsumitate = 0 Then
            ReportText(report, "WA-B050-010-04(23)", HtsReportCommon.NRSetFormat(shukei23.SashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(23)", HtsReportCommon.NRSetFormat(shukei23.SashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

        ReportText(report, "WA-B050-010-KBN-MEI(24)", shukei24.SyoukeiName)
        ReportText(report, "WA-B050-010-01(24)", HtsReportCommon.NRSetFormat(shukei24.KishuTsumitate, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-02(24)", HtsReportCommon.NRSetFormat(shukei24.KichuGensho, "#,###,###,###,###", PageRowCount, True))
        ReportText(report, "WA-B050-010-03(24)", HtsReportCommon.NRSetFormat(shukei24.KichuZoka, "#,###,###,###,###", PageRowCount, True))
        If shukei24.KishuTsumitate = 0 AndAlso _
           shukei24.KichuGensho = 0 AndAlso _
           shukei24.KichuZoka = 0 AndAlso _
           shukei24.SashihikiTsumitate = 0 Then
            ReportText(report, "WA-B050-010-04(24)", HtsReportCommon.NRSetFormat(shukei24.SashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
        Else
            ReportText(report, "WA-B050-010-04(24)", HtsReportCommon.NRSetFormat(shukei24.SashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
        End If

    End Sub

    ''' <summary>
    ''' Prints a run of B05x01M2 rows, starting at index currentLine, into consecutive rows numbered
    ''' from offset, and returns currentLine advanced by the number of rows printed.
    ''' </summary>
    Private Function EditDataSetB05x01Meisai(ByVal report As Framework.Report.Engine.EngineBase, _
                                                    ByVal B05x01M2 As HtsB05x01MeisaiData, _
                                                    ByVal currentLine As Integer, _
                                                    ByVal offset As Integer, _
                                                    ByVal syoukeiFlag As PrintSyoukei, _
                                                    ByVal pageCount As Integer, _
                                                    ByVal pageMaxCount As Integer) As Integer

        Dim meisaiLastCount As Integer ' 明細末端行

        ' Rows on this page: all of them when there is one page, 19 on page 1 (offset 2) or a
        ' middle page, and on the last page the remainder Count - 19 * (pageMaxCount - 1); 45 rows
        ' over 3 pages leave 45 - 38 = 7.
        If 1 = pageMaxCount Then
            meisaiLastCount = B05x01M2.M_HtsB05x01Meisai.Count
        ElseIf offset = 2 Then
            meisaiLastCount = PageRowCount
        Else
            If pageCount < pageMaxCount Then
                meisaiLastCount = PageRowCount
            Else
                ' The remainder assumes page 1 and each middle page took exactly 19 rows, as the
                ' branches above make them do.
                meisaiLastCount = B05x01M2.M_HtsB05x01Meisai.Count - PageRowCount * (pageMaxCount - 1)
            End If
        End If

        For i As Integer = 0 To meisaiLastCount - 1
            ' Rows are read by currentLine, not i, so the index keeps running across pages while
            ' the printed row number restarts at offset.
            Dim row01x01Meisai As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow = B05x01M2.M_HtsB05x01Meisai(currentLine)

            ' Row numbers are two digits with a leading zero: i = 0 with offset 3 gives 03,
            ' matching names such as WA-B050-010-01(03).
            Dim ofsetStr As String = (i + offset).ToString("00")

            ' The name column takes NKbnName as stored; the amounts use the same patterns and
            ' all-zero rule as the summary lines.
            ReportText(report, "WA-B050-010-KBN-MEI(" & ofsetStr & ")", row01x01Meisai.NKbnName)
            ReportText(report, "WA-B050-010-01(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(row01x01Meisai.NKishuTsumitate, "#,###,###,###,###", PageRowCount, True))
            ReportText(report, "WA-B050-010-02(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(row01x01Meisai.NKichuGensho, "#,###,###,###,###", PageRowCount, True))
            ReportText(report, "WA-B050-010-03(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(row01x01Meisai.NKichuZoka, "#,###,###,###,###", PageRowCount, True))
            If ConvertDecimal(row01x01Meisai.NKishuTsumitate) = 0 AndAlso _
               ConvertDecimal(row01x01Meisai.NKichuGensho) = 0 AndAlso _
               ConvertDecimal(row01x01Meisai.NKichuZoka) = 0 AndAlso _
               ConvertDecimal(row01x01Meisai.NSashihikiTsumitate) = 0 Then
                ReportText(report, "WA-B050-010-04(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(row01x01Meisai.NSashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
            Else
                ReportText(report, "WA-B050-010-04(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(row01x01Meisai.NSashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
            End If

            currentLine += 1
        Next

        ' Only the last page of a multi-page run prints the carried-over subtotal, in the row
        ' right after its last detail row: 7 rows from offset 3 fill (03) to (09), and the
        ' subtotal goes to (10). Its figures are the ones summed on page 1.
        If 1 <> pageCount Then
            If pageCount = pageMaxCount Then
                Dim ofsetStr As String = (meisaiLastCount + offset).ToString("00")
                ReportText(report, "WA-B050-010-KBN-MEI(" & ofsetStr & ")", Me.besshiSyoukei.SyoukeiName)
                ReportText(report, "WA-B050-010-01(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KishuTsumitate, "#,###,###,###,###", PageRowCount, True))
                ReportText(report, "WA-B050-010-02(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KichuGensho, "#,###,###,###,###", PageRowCount, True))
                ReportText(report, "WA-B050-010-03(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.KichuZoka, "#,###,###,###,###", PageRowCount, True))
                If Me.besshiSyoukei.KishuTsumitate = 0 AndAlso _
                   Me.besshiSyoukei.KichuGensho = 0 AndAlso _
                   Me.besshiSyoukei.KichuZoka = 0 AndAlso _
                   Me.besshiSyoukei.SashihikiTsumitate = 0 Then
                    ReportText(report, "WA-B050-010-04(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.SashihikiTsumitate, "#,###,###,###,###", PageRowCount, True))
                Else
                    ReportText(report, "WA-B050-010-04(" & ofsetStr & ")", HtsReportCommon.NRSetFormat(Me.besshiSyoukei.SashihikiTsumitate, "#,###,###,###,##0", PageRowCount, True))
                End If
            End If

        End If


        Return currentLine

    End Function

    ''' <summary>
    ''' Every value is written twice, to objname and to objname with the suffix -S, so both fields
    ''' of a pair get the same content.
    ''' </summary>
    Private Sub ReportText(ByVal report As Framework.Report.Engine.EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
        report.Text(objname & "-S", value)
    End Sub

    ''' <summary>
    ''' Maps DBNull.Value and Nothing to 0, so sums and all-zero tests treat missing cells as zero;
    ''' any other value goes through CType, which throws if it cannot become a Decimal.
    ''' </summary>
    Private Function ConvertDecimal(ByVal objectInteger As Object) As Decimal
        If objectInteger Is DBNull.Value OrElse objectInteger Is Nothing Then
            Return 0
        End If

        Return CType(objectInteger, Decimal)
    End Function

    ''' <summary>
    ''' Must run before the page loop: it fills shukei22 to shukei24 and B05x01M2, which the page
    ''' edits only read, and its result is the number of pages.
    ''' </summary>
    Private Function GetShukei(info As OutputInfoItem) As Integer
        ' 印刷する行数を取得

        Dim b05x01Meisai As HtsB05x01MeisaiData = New HtsB05x01MeisaiData

        ' Requires at least one M_HtsBeppyoRelation row, since the relation table is indexed at
        ' (0) directly below.
        Dim beppyo As HtsBeppyoRelationData = New HtsBeppyoRelationData

        ' ベースデータ取得
        b05x01Meisai.Merge(info.Data.Tables("M_HtsB05x01Meisai"))
        beppyo.Merge(info.Data.Tables("M_HtsBeppyoRelation"))

        ' Starts at -1, so the first copied row gets MeisaiID -1, the next 0, and so on.
        Dim meisaiID As Integer = -1

        ' The printed group names come from the N-prefixed relation properties, while the matching
        ' below compares against the unprefixed ones.
        shukei22.SyoukeiName = NullReplace.NStr(beppyo.M_HtsBeppyoRelation(0).NRiekiTsumitateKampuHojinName)
        shukei23.SyoukeiName = NullReplace.NStr(beppyo.M_HtsBeppyoRelation(0).NRiekiTsumitateKampuDofukenName)
        shukei24.SyoukeiName = NullReplace.NStr(beppyo.M_HtsBeppyoRelation(0).NRiekiTsumitateKampuShichosonName)

        ' 明細データをすべて集計表に振り分け
        For i As Integer = 0 To b05x01Meisai.M_HtsB05x01Meisai.Count - 1
            Dim row01x01Meisai As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow
            Dim row01x01 As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow = b05x01Meisai.M_HtsB05x01Meisai(i)

            ' Each detail row's KbnName is compared with the three group names in order, and the
            ' first equal name wins; if two group names are equal, every matching row goes to the
            ' earlier group.
            Dim kbnName As String = NullReplace.NStr(b05x01Meisai.M_HtsB05x01Meisai(i).KbnName)

            ' The three names are read again for each row, always from relation row 0.
            Dim kampuHojinName As String = NullReplace.NStr(beppyo.M_HtsBeppyoRelation(0).RiekiTsumitateKampuHojinName)
            Dim kampuDofukenName As String = NullReplace.NStr(beppyo.M_HtsBeppyoRelation(0).RiekiTsumitateKampuDofukenName)
            Dim kampuShichosonName As String = NullReplace.NStr(beppyo.M_HtsBeppyoRelation(0).RiekiTsumitateKampuShichosonName)

            'すべてから選択されたデータを抽出する
            If kbnName = kampuHojinName Then
                ' A matched row adds its four amounts to the group total and is not copied, so it
                ' never appears as a detail line.
                shukei22.KishuTsumitate += ConvertDecimal(row01x01.NKishuTsumitate)
                shukei22.KichuGensho += ConvertDecimal(row01x01.NKichuGensho)
                shukei22.KichuZoka += ConvertDecimal(row01x01.NKichuZoka)
                shukei22.SashihikiTsumitate += ConvertDecimal(row01x01.NSashihikiTsumitate)
            ElseIf kbnName = kampuDofukenName Then
                shukei23.KishuTsumitate += ConvertDecimal(row01x01.NKishuTsumitate)
                shukei23.KichuGensho += ConvertDecimal(row01x01.NKichuGensho)
                shukei23.KichuZoka += ConvertDecimal(row01x01.NKichuZoka)
                shukei23.SashihikiTsumitate += ConvertDecimal(row01x01.NSashihikiTsumitate)
            ElseIf kbnName = kampuShichosonName Then
                shukei24.KishuTsumitate += ConvertDecimal(row01x01.NKishuTsumitate)
                shukei24.KichuGensho += ConvertDecimal(row01x01.NKichuGensho)
                shukei24.KichuZoka += ConvertDecimal(row01x01.NKichuZoka)
                shukei24.SashihikiTsumitate += ConvertDecimal(row01x01.NSashihikiTsumitate)
            Else
                ' Unmatched rows are copied field by field into B05x01M2 in source order, so
                ' EditDataSetB05x01Meisai prints them in the order of the source table.
                row01x01Meisai = B05x01M2.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow
                ' The owner keys come from UserContext rather than from the source row.
                row01x01Meisai.JimushoID = UserContext.JimushoID
                row01x01Meisai.NaibuID = UserContext.Komonsaki.NaibuID
                row01x01Meisai.MeisaiID = meisaiID
                row01x01Meisai.NKbnName = row01x01.NKbnName
                row01x01Meisai.NKishuTsumitate = row01x01.NKishuTsumitate
                row01x01Meisai.NKichuGensho = row01x01.NKichuGensho
                row01x01Meisai.NKichuZoka = row01x01.NKichuZoka
                row01x01Meisai.NSashihikiTsumitate = row01x01.NSashihikiTsumitate

                B05x01M2.M_HtsB05x01Meisai.AddM_HtsB05x01MeisaiRow(row01x01Meisai)

                meisaiID += 1
            End If
        Next

        Dim maxLength As Integer
        ' meisaiID ends at the number of copied detail rows minus one, and the page count is
        ' worked from meisaiID + 1. For example, 45 copied rows leave meisaiID at 44, and RoundUp(45 / 19)
        ' gives 3 pages; no copied rows leave -1, which takes the one-page branch.
        If meisaiID + 1 <= PageRowCount Then
            maxLength = 1
        Else
            ' 最大長を設定
            maxLength = CInt(Framework.Library.Math.RoundUp(ConvertDecimal(meisaiID + 1) / PageRowCount, 0))
        End If

        ' Only the temporary data sets are disposed; B05x01M2 keeps the copied rows for the page
        ' edits.
        b05x01Meisai.Dispose()
        beppyo.Dispose()

        Return maxLength

    End Function

#End Region
End Class
End Namespace
