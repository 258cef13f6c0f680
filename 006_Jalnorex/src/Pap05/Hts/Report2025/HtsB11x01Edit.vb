' Prints a list form in pages of four detail rows each, filling header text on every page and a
' totals row on the last page. OutputEdit copies the input tables into typed datasets and adds a
' default row to any empty header or detail table. It then opens the form once per page and, on
' the first page only, fills the input dataset itself with defaults and picks the print layers.
' EditDataSet writes each page's header, details and, on the last page, totals, and returns the
' next page index that drives the loop. Every value goes through ReportText, which writes it to
' two report objects.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' 行使等・免除等一覧
''' </summary>
<ClassVersionAttribute("11.4.0")> _
Public Class HtsB11x01Edit
    Inherits EditBase


    ''' <summary>
    ''' Sent to the print-item settings lookup as the one entry in the key list, so it has to stay
    ''' equal to this class's name as the settings expect it.
    ''' </summary>
    Private Const ClassName As String = "HtsB11x01Edit"

    Private amari As Integer = 0
    ''' <summary>
    ''' Page count for the current OutputEdit run; it is set before the page loop and read by
    ''' EditDataSet to decide whether the totals row belongs on the page being written.
    ''' </summary>
    Private pagecnt As Integer = 0

    ''' <summary>
    ''' 再出力用データセットの作成
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' These four typed datasets are local working copies; they are filled from info.Data and
        ' disposed once every page has been written.
        Dim common As New CmmKomonsakiInfoData
        Dim htsBasic As New HtsBasicInfoData
        Dim b11x01 As New HtsB11x01Data
        Dim b11x01Meisai As New HtsB11x01MeisaiData
        ' Each Merge copies rows from the named table of the input dataset into the matching typed
        ' table, so the rest of the run reads typed rows.
        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        b11x01.Merge(info.Data.Tables("M_HtsB11x01"))
        b11x01Meisai.Merge(info.Data.Tables("M_HtsB11x01Meisai"))
        ' A missing header row is replaced by an empty one keyed to the current office and client,
        ' so that EditDataSetB11x01MeisaiGoukei can always read Item(0).
        If 0 = b11x01.M_HtsB11x01.Count Then
            Dim rowHtsB11x01 As HtsB11x01Data.M_HtsB11x01Row = b11x01.M_HtsB11x01.NewM_HtsB11x01Row
            rowHtsB11x01.JimushoID = UserContext.JimushoID
            rowHtsB11x01.NaibuID = UserContext.Komonsaki.NaibuID
            b11x01.M_HtsB11x01.AddM_HtsB11x01Row(rowHtsB11x01)
        End If
        ' An empty detail table still gets one blank row, so the page count below is at least one
        ' and one blank page is printed.
        If 0 = b11x01Meisai.M_HtsB11x01Meisai.Count Then
            Dim rowHtsB11x01Meisai As HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow = b11x01Meisai.M_HtsB11x01Meisai.NewM_HtsB11x01MeisaiRow
            rowHtsB11x01Meisai.JimushoID = UserContext.JimushoID
            rowHtsB11x01Meisai.NaibuID = UserContext.Komonsaki.NaibuID
            ' This default detail row takes MeisaiID 0 in the local copy, while CheckDataSet gives
            ' MeisaiID 1 to the default it adds to the input dataset.
            rowHtsB11x01Meisai.MeisaiID = 0
            b11x01Meisai.M_HtsB11x01Meisai.AddM_HtsB11x01MeisaiRow(rowHtsB11x01Meisai)
        End If

        Dim i As Integer = 0
        ' Ceiling division by four rows per page: 1 to 4 rows give 1 page, 5 rows give (4\4)+1 =
        ' 2, and 9 rows give (8\4)+1 = 3.
        pagecnt = (b11x01Meisai.M_HtsB11x01Meisai.Count - 1) \ 4 + 1

        ' Declared outside the loop so the layer list chosen on the first page is reused for every
        ' later page.
        Dim layers As String = String.Empty
        While i < pagecnt
            ' Each pass opens one copy of the form and the Finally block closes it, so a page that
            ' fails while being filled still has its form closed.
            Report.FormOpen("Corhtb10", False)
            Try
                ' Setup that changes the input dataset and picks the layers runs only once, while
                ' the first page is built.
                If i = 0 Then
                    ' Runs before IsShukushoLayer, so the input dataset has at least one
                    ' M_HtsB11x01 row when that check reads Item(0).
                    CheckDataSet(info.Data)
                    ' For the processed-results print kind no layer is chosen, so layers stays an
                    ' empty string; only the confirmation print kind picks a layer list.
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        Case PrintSyurui.SyuturyokuZumiHyou
                            '' 出力済表票(処理結果一覧表)
                        Case PrintSyurui.KakuninyouHyou
                            '' 確認用表票(一時出力表票)
                            If IsShukushoLayer(info.Data) Then
                                ' At least one amount is outside the range that IsShukushoLayer
                                ' allows, so layer B is used in place of A, alongside C and D.
                                layers = "B,C,D"
                            Else
                                ' Every checked amount is within range, so the normal layer set is
                                ' used.
                                layers = "A,C,D"
                            End If
                    End Select
                End If
                ' Layers must be set before positions and text on each page, because every page is
                ' a newly opened form.
                Report.LayerSet(layers)
                PositionSetting(Report, info)
                ' EditDataSet returns i + 1, and this assignment is the loop's only step forward;
                ' if that return changed, the loop would never end.
                i = EditDataSet(Report, info, i, common, b11x01, htsBasic, b11x01Meisai)
            Finally
                ' Closing here pairs with FormOpen for every page, whether or not filling it
                ' threw.
                Report.FormClose()
            End Try
        End While
        ' The typed copies are disposed only after the loop; if any page throws, the exception
        ' leaves the method and these calls are not reached.
        common.Dispose()
        htsBasic.Dispose()
        b11x01.Dispose()
        b11x01Meisai.Dispose()

    End Sub

    ''' <summary>
    ''' Reads its own typed copies of the header and detail tables from the given dataset and
    ''' returns True as soon as any detail amount or header total is outside the allowed range; if
    ''' none is, it reaches the end without a Return and so gives False, the Boolean default.
    ''' </summary>
    Private Function IsShukushoLayer(ds As System.Data.DataSet) As Boolean
        ' The upper limit has ten digits and the lower limit has nine digits with a minus sign:
        ' 9,999,999,999 passes, 10,000,000,000 fails, -999,999,999 passes and -1,000,000,000
        ' fails.
        Const limitMaxVal As Decimal = 9999999999D
        Const limitMinVal As Decimal = -999999999

        Dim dataB11x01 As New HtsB11x01Data()
        Dim meisai As New HtsB11x01MeisaiData()

        dataB11x01.Merge(ds.Tables("M_HtsB11x01"))
        meisai.Merge(ds.Tables("M_HtsB11x01Meisai"))

        ' Detail rows are checked before the header totals, and the first value out of range
        ' settles the result.
        If (IsmeisaiGakuLength(limitMaxVal, limitMinVal, meisai)) Then
            Return True
        End If
        ' Only the first header row's totals are checked; rows after it are not read.
        If (IsmeisaiTotalLength(limitMaxVal, limitMinVal, dataB11x01.M_HtsB11x01.Item(0))) Then
            Return True
        End If
    End Function

    ''' <summary>
    ''' Loops over every detail row and returns True at the first checked amount above limitMaxVal
    ''' or below limitMinVal. For example, a TokiKuriireGaku of 12,345,678,901 returns True on that
    ''' row without looking further. With no rows, or all values in range, it reaches the end and
    ''' returns False.
    ''' </summary>
    Private Function IsmeisaiGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal HtsB11x01meisai As HtsB11x01MeisaiData) As Boolean
        'レーザーの場合は削減版レイヤーよりマスク処理を行う
        With HtsB11x01meisai
            ' The checks read the properties without the N prefix, while EditDataSetB11x01Meisai
            ' prints the N-prefixed ones.
            For i As Integer = 0 To .M_HtsB11x01Meisai.Count - 1
                With .M_HtsB11x01Meisai.Item(i)
                    'Ⅰ 徴収決定等をした額に関する事項  ①時期区分  
                    If (limitMaxVal < .TokiKuriireGaku) OrElse (.TokiKuriireGaku < limitMinVal) Then
                        Return True
                    End If
                    '②　徴収年度  
                    If (limitMaxVal < .KobetsuGaku) OrElse (.KobetsuGaku < limitMinVal) Then
                        Return True
                    End If
                    '③　徴収金額  
                    If (limitMaxVal < .Kobetsu5YearsGaku) OrElse (.Kobetsu5YearsGaku < limitMinVal) Then
                        Return True
                    End If

                    'Ⅱ 徴収の猶予等をすることができる事由に関する事項 
                    If (limitMaxVal < .OtherHoshoMikomiGaku) OrElse (.OtherHoshoMikomiGaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .OtherMikomiGaku) OrElse (.OtherMikomiGaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .TampokenMikomiGaku) OrElse (.TampokenMikomiGaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .MikomiTotal) OrElse (.MikomiTotal < limitMinVal) Then
                        Return True
                    End If

                    ' Ⅲ　（消込欄）
                    If (limitMaxVal < .SaikenJogaiGaku) OrElse (.SaikenJogaiGaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .SashihikiSaikenGaku) OrElse (.SashihikiSaikenGaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .KuriireLimit9611Gaku) OrElse (.KuriireLimit9611Gaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .KuriireLimit9612Gaku) OrElse (.KuriireLimit9612Gaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .KuriireLimit9613Gaku) OrElse (.KuriireLimit9613Gaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .KuriireLimit9614Gaku) OrElse (.KuriireLimit9614Gaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .KuriireLimitChokaGaku) OrElse (.KuriireLimitChokaGaku < limitMinVal) Then
                        Return True
                    End If

                    '⑩　加算金に係る延滞金の額  
                    If (limitMaxVal < .KashidaoreTotalKasanGaku) OrElse (.KashidaoreTotalKasanGaku < limitMinVal) Then
                        Return True
                    End If

                    'Ⅴ　 前期分少額納付繰延に係る事項 
                    'ア　前期分少額納付繰延額及び期限までの納付額  
                    If (limitMaxVal < .ZenkiKobetsuGaku) OrElse (.ZenkiKobetsuGaku < limitMinVal) Then
                        Return True
                    End If
                    'イ　猶予することができる額 
                    If (limitMaxVal < .ZenkiKobetsuUrikakeGaku) OrElse (.ZenkiKobetsuUrikakeGaku < limitMinVal) Then
                        Return True
                    End If
                    '残額 
                    If (limitMaxVal < .ZenkiKobetsuUrikakeTokiKashidaoreGaku) OrElse (.ZenkiKobetsuUrikakeTokiKashidaoreGaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .ZenkiKobetsuUrikakeTokiTaishoGaku) OrElse (.ZenkiKobetsuUrikakeTokiTaishoGaku < limitMinVal) Then
                        Return True
                    End If

                    'Ⅶ　02と23と24のSELECTLは24に含まれ23とは重ならない
                    If (limitMaxVal < .SelectGaku23Or24) OrElse (.SelectGaku23Or24 < limitMinVal) Then
                        Return True
                    End If

                End With
            Next
        End With
    End Function


    ''' <summary>
    ''' Runs the same range test on the header row's totals, returning True at the first total out
    ''' of range and False otherwise. It covers a subset of the detail columns that matches the
    ''' totals printed by EditDataSetB11x01MeisaiGoukei.
    ''' </summary>
    Private Function IsmeisaiTotalLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal rowHtsB11x01 As HtsB11x01Data.M_HtsB11x01Row) As Boolean
        With rowHtsB11x01
            'Ⅰ 徴収決定等をした額に関する事項  ①時期区分  
            If (limitMaxVal < .TokiKuriireTotal) OrElse (.TokiKuriireTotal < limitMinVal) Then
                Return True
            End If
            '②　徴収年度  
            If (limitMaxVal < .KobetsuTotal) OrElse (.KobetsuTotal < limitMinVal) Then
                Return True
            End If

            'Ⅲ　（消込欄）
            If (limitMaxVal < .KuriireLimit9611Total) OrElse (.KuriireLimit9611Total < limitMinVal) Then
                Return True
            End If
            If (limitMaxVal < .KuriireLimit9612Total) OrElse (.KuriireLimit9612Total < limitMinVal) Then
                Return True
            End If
            If (limitMaxVal < .KuriireLimit9613Total) OrElse (.KuriireLimit9613Total < limitMinVal) Then
                Return True
            End If
            If (limitMaxVal < .KuriireLimit9614Total) OrElse (.KuriireLimit9614Total < limitMinVal) Then
                Return True
            End If
            If (limitMaxVal < .KuriireLimitChokaTotal) OrElse (.KuriireLimitChokaTotal < limitMinVal) Then
                Return True
            End If

            '⑩　加算金に係る延滞金の額  
            If (limitMaxVal < .KashidaoreTotalKasanTotal) OrElse (.KashidaoreTotalKasanTotal < limitMinVal) Then
                Return True
            End If

            'Ⅴ　 前期分少額納付繰延に係る事項 
            'ア　前期分少額納付繰延額及び期限までの納付額  
            If (limitMaxVal < .ZenkiKobetsuTotal) OrElse (.ZenkiKobetsuTotal < limitMinVal) Then
                Return True
            End If
            'イ　猶予することができる額 
            If (limitMaxVal < .ZenkiKobetsuUrikakeTotal) OrElse (.ZenkiKobetsuUrikakeTotal < limitMinVal) Then
                Return True
            End If
            '残額 
            If (limitMaxVal < .ZenkiKobetsuUrikakeTokiKashidaoreTotal) OrElse (.ZenkiKobetsuUrikakeTokiKashidaoreTotal < limitMinVal) Then
                Return True
            End If
            If (limitMaxVal < .ZenkiKobetsuUrikakeTokiTaishoTotal) OrElse (.ZenkiKobetsuUrikakeTokiTaishoTotal < limitMinVal) Then
                Return True
            End If

            'Ⅶ　02と23と24のSELECTLは24に含まれ23とは重ならない
            If (limitMaxVal < .Select23Or24Total) OrElse (.Select23Or24Total < limitMinVal) Then
                Return True
            End If
        End With
    End Function

    ''' <summary>
    ''' Adds a default row, keyed to the current office and client, to each of the four input tables
    ''' that is empty, then merges them back into the given dataset. This changes the caller's
    ''' info.Data itself, so the later IsShukushoLayer call sees those rows.
    ''' </summary>
    Private Sub CheckDataSet(ByVal ds As System.Data.DataSet)
        Dim common As New CmmKomonsakiInfoData
        Dim htsBasic As New HtsBasicInfoData
        Dim b11x01 As New HtsB11x01Data
        Dim b11x01Meisai As New HtsB11x01MeisaiData
        ' Merging first means a table that already has rows is left unchanged; only empty tables
        ' get a default row.
        common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
        b11x01.Merge(ds.Tables("M_HtsB11x01"))
        b11x01Meisai.Merge(ds.Tables("M_HtsB11x01Meisai"))
        ' Client and basic-info tables are filled here only; OutputEdit gives defaults just to the
        ' header and detail tables.
        If 0 = common.M_CmmKomonsakiInfo.Count Then
            Dim rowCommon As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            rowCommon.JimushoID = UserContext.JimushoID
            rowCommon.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(rowCommon)
        End If

        If 0 = htsBasic.M_HtsBasicInfo.Count Then
            Dim rowHtsBasic As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            rowHtsBasic.JimushoID = UserContext.JimushoID
            rowHtsBasic.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(rowHtsBasic)
        End If

        If 0 = b11x01.M_HtsB11x01.Count Then
            Dim rowHtsB11x01 As HtsB11x01Data.M_HtsB11x01Row = b11x01.M_HtsB11x01.NewM_HtsB11x01Row
            rowHtsB11x01.JimushoID = UserContext.JimushoID
            rowHtsB11x01.NaibuID = UserContext.Komonsaki.NaibuID
            b11x01.M_HtsB11x01.AddM_HtsB11x01Row(rowHtsB11x01)
        End If

        If 0 = b11x01Meisai.M_HtsB11x01Meisai.Count Then
            Dim rowHtsB11x01Meisai As HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow = b11x01Meisai.M_HtsB11x01Meisai.NewM_HtsB11x01MeisaiRow
            rowHtsB11x01Meisai.JimushoID = UserContext.JimushoID
            rowHtsB11x01Meisai.NaibuID = UserContext.Komonsaki.NaibuID
            ' The default detail row here takes MeisaiID 1, unlike the 0 used in OutputEdit's
            ' local copy.
            rowHtsB11x01Meisai.MeisaiID = 1
            b11x01Meisai.M_HtsB11x01Meisai.AddM_HtsB11x01MeisaiRow(rowHtsB11x01Meisai)
        End If

        ' Merging each typed table back puts the default rows into the caller's dataset under the
        ' same table names.
        ds.Merge(common.M_CmmKomonsakiInfo)
        ds.Merge(htsBasic.M_HtsBasicInfo)
        ds.Merge(b11x01.M_HtsB11x01)
        ds.Merge(b11x01Meisai.M_HtsB11x01Meisai)
    End Sub

    ''' <summary>
    ''' 「行使等・免除等一覧」フォームデータセット作成
    ''' </summary>
    Public Function EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, _
                                ByVal meisaiId As Integer, _
                                ByVal common As CmmKomonsakiInfoData, _
                                ByVal b11x01 As HtsB11x01Data, _
                                ByVal htsBasic As HtsBasicInfoData, _
                                ByVal b11x01Meisai As HtsB11x01MeisaiData) As Integer

        ' Header text (fiscal years and client name) is written on every page, not only the first.
        Me.EditDataSetB11x01(Report, common, b11x01, htsBasic, meisaiId)
        ' From OutputEdit, meisaiId runs from 0 to pagecnt - 1, so this test holds on every page
        ' it calls for.
        If pagecnt >= meisaiId Then
            Me.EditDataSetB11x01Meisai(Report, b11x01, b11x01Meisai, meisaiId)
        End If
        ' After this step meisaiId counts pages done, so it equals pagecnt only while the last
        ' page is being built.
        meisaiId += 1
        ' With 9 detail rows pagecnt is 3; on page index 2 meisaiId becomes 3, so totals are
        ' written on that page and no earlier one.
        If pagecnt = meisaiId Then
            Me.EditDataSetB11x01MeisaiGoukei(Report, b11x01, b11x01Meisai, meisaiId)
        End If
        ' The caller uses this as the next page index.
        Return meisaiId

    End Function

    ''' <summary>
    ''' 「行使等・免除等一覧」フレームデータセット作成
    ''' </summary>
    Private Sub EditDataSetB11x01(ByVal report As EngineBase, _
                                  ByVal common As CmmKomonsakiInfoData, _
                                  ByVal b11x01 As HtsB11x01Data, _
                                  ByVal htsBasic As HtsBasicInfoData, _
                                  ByVal meisaiId As Integer)

        'データの有無＝True、データなし＝False    
        Dim pageflag As Boolean = False
        Dim alList As ArrayList = New ArrayList

        ' Settings are fetched with the class name as the only key; the result is held in
        ' printItemSettingResult.
        Dim fwkPrintItemSettingLogic As FwkPrintItemSettingLogicGW = New FwkPrintItemSettingLogicGW()
        alList.Add(ClassName)
        Dim printItemSettingResult As PrintItemSettingResultData = fwkPrintItemSettingLogic.GetPrintItemSetting(UserContext, alList)

        ' Start and end fiscal years come from the current client context, not from the datasets,
        ' and are formatted by the shared date helper.
        Me.ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString( _
        UserContext.Komonsaki.FromJigyoNendo, False, False))

        Me.ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString( _
        UserContext.Komonsaki.ToJigyoNendo, False, False))

        ' Client name also comes from the user context, so the datasets passed in are not read
        ' here.
        Me.ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
    End Sub

    ''' <summary>
    ''' Writes the four detail rows that belong to one page into slots 01 to 04 of the form. Slots
    ''' with no row are left unwritten. An optional fixed text is added for electronic filing.
    ''' </summary>
    Private Sub EditDataSetB11x01Meisai(ByVal report As EngineBase, _
                                        ByVal b11x01 As HtsB11x01Data, _
                                        ByVal b11x01Meisai As HtsB11x01MeisaiData, _
                                        ByVal meisaiId As Integer)
        Dim pageCount As Integer = 0
        ' Page meisaiId covers rows meisaiId*4 to meisaiId*4+3; page 2 covers rows 8 to 11.
        Dim fromIdx As Integer = meisaiId * 4
        Dim toIdx As Integer = fromIdx + 3
        Dim maxIdx As Integer = b11x01Meisai.M_HtsB11x01Meisai.Count - 1
        For idx As Integer = fromIdx To toIdx
            pageCount += 1
            ' With 9 rows maxIdx is 8, so on page 2 only slot 01 gets row 8 and slots 02 to 04
            ' stay blank.
            If idx <= maxIdx Then
                With b11x01Meisai.M_HtsB11x01Meisai.Item(idx)
                    ' The object name ends with the slot number as two digits in parentheses;
                    ' pageCount counts slots on the page, not pages.
                    Me.ReportText(report, "WA-B111-010-01(" & pageCount.ToString("00") & ")", .NAddress)
                    Me.ReportText(report, "WA-B111-010-02(" & pageCount.ToString("00") & ")", .NHojinName)
                    Me.ReportText(report, "WA-B111-010-02-GAIKOKU(" & pageCount.ToString("00") & ")", .NGaikokuSeifu)
                    Me.ReportText(report, "WA-B111-010-03(" & pageCount.ToString("00") & ")", .NKobetsuJiyuGo)
                    Me.ReportText(report, "WA-B111-010-03-GAITOU(" & pageCount.ToString("00") & ")", .NKobetsuJiyuGoSub)
                    Me.ReportText(report, "WR-B111-010-04-GY(" & pageCount.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(.NHasseiJiki, "gy"))
                    Me.ReportText(report, "WA-B111-010-04-MM(" & pageCount.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(.NHasseiJiki, "m"))
                    Me.ReportText(report, "WA-B111-010-04-DD(" & pageCount.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(.NHasseiJiki, "d"))
                    ' Amount columns all use the same number mask, width and flag through the
                    ' shared helper; the numbering of the report objects goes from 17 to 19
                    ' without an 18.
                    Me.ReportText(report, "WA-B111-010-05(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NTokiKuriireGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-06(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKobetsuGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-07(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKobetsu5YearsGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-08(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NTampokenMikomiGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-09(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NOtherHoshoMikomiGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-10(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NOtherMikomiGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-11(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NMikomiTotal, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-12(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NSaikenJogaiGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-13(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NSashihikiSaikenGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-14(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKuriireLimit9611Gaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-15(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKuriireLimit9612Gaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-16(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKuriireLimit9613Gaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-17(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKuriireLimit9614Gaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-19(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKuriireLimitChokaGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-20(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKashidaoreTotalKasanGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-21(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NZenkiKobetsuGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-22(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NZenkiKobetsuUrikakeGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-23(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NZenkiKobetsuUrikakeTokiKashidaoreGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-24(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NZenkiKobetsuUrikakeTokiTaishoGaku, "#,###,###,###,###", 19, True))
                    Me.ReportText(report, "WA-B111-010-25(" & pageCount.ToString("00") & ")", HtsReportCommon.NRSetFormat(.NSelectGaku23Or24, "#,###,###,###,###", 19, True))
                End With
            End If
        Next
        ' When the electronic-filing flag is set, a fixed text goes straight to report.Text. No
        ' "-S" copy is written here.
        If (ReportCommonInfo.Instance.Etax) Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If
    End Sub

    ''' <summary>
    ''' Writes the header row's totals into the row of report objects with the fixed suffix (09),
    ''' separate from detail slots 01 to 04; EditDataSet calls it only on the last page.
    ''' </summary>
    Private Sub EditDataSetB11x01MeisaiGoukei(ByVal report As EngineBase, _
                                              ByVal b11x01 As HtsB11x01Data, _
                                              ByVal b11x01Meisai As HtsB11x01MeisaiData, _
                                              ByVal meisaiId As Integer)

        ' Reads the first header row, which OutputEdit guarantees exists by adding a default when
        ' the table is empty.
        With b11x01.M_HtsB11x01.Item(0)
            'Ⅰ　　20bit 徴収決定等をした額に関する事項
            '①時期区分A_B111-010-05-20
            Me.ReportText(report, "WA-B111-010-05(09)", HtsReportCommon.NRSetFormat(. _
            NTokiKuriireTotal, "#,###,###,###,###", 19, True))
            '②徴収年度A_B111-010-06-20
            Me.ReportText(report, "WA-B111-010-06(09)", HtsReportCommon.NRSetFormat(. _
            NKobetsuTotal, "#,###,###,###,###", 19, True))

            'Ⅲ 各種免除等の決定額　⑪9611A_B111-010-14-99
            Me.ReportText(report, "WA-B111-010-14(09)", HtsReportCommon.NRSetFormat(. _
            NKuriireLimit9611Total, "#,###,###,###,###", 19, True))
            '⑫9612A_B111-010-15-99
            Me.ReportText(report, "WA-B111-010-15(09)", HtsReportCommon.NRSetFormat(. _
            NKuriireLimit9612Total, "#,###,###,###,###", 19, True))
            '⑬9613A_B111-010-16-99
            Me.ReportText(report, "WA-B111-010-16(09)", HtsReportCommon.NRSetFormat(. _
            NKuriireLimit9613Total, "#,###,###,###,###", 19, True))
            '⑭9614A_B111-010-17-99
            Me.ReportText(report, "WA-B111-010-17(09)", HtsReportCommon.NRSetFormat(. _
            NKuriireLimit9614Total, "#,###,###,###,###", 19, True))
            '⑯徴収決定等を取り消す額 貴庁控除額  A_B111-010-19-99
            Me.ReportText(report, "WA-B111-010-19(09)", HtsReportCommon.NRSetFormat(. _
            NKuriireLimitChokaTotal, "#,###,###,###,###", 19, True))
            '⑰加算金に係る延滞金  A_B111-010-20-99
            Me.ReportText(report, "WA-B111-010-20(09)", HtsReportCommon.NRSetFormat(. _
            NKashidaoreTotalKasanTotal, "#,###,###,###,###", 19, True))
            'Ⅴ　前期分少額徴収猶予　18 前期分少額納付 繰延額及び期限までの納付額 A_B111-010-21-20
            Me.ReportText(report, "WA-B111-010-21(09)", HtsReportCommon.NRSetFormat(. _
            NZenkiKobetsuTotal, "#,###,###,###,###", 19, True))
            '20 猶予することができる額 20 猶予できる額 A_B111-010-22-20
            Me.ReportText(report, "WA-B111-010-22(09)", HtsReportCommon.NRSetFormat(. _
            NZenkiKobetsuUrikakeTotal, "#,###,###,###,###", 19, True))
            '22 前期分 猶予額のうち特例猶予不許可等があった場合取り消す額の貴庁控除額      A_B111-010-23-20
            Me.ReportText(report, "WA-B111-010-23(09)", HtsReportCommon.NRSetFormat(. _
            NZenkiKobetsuUrikakeTokiKashidaoreTotal, "#,###,###,###,###", 19, True))
            ' 22の残額 前期分 猶予額のうち特例猶予不許可等があった場合取り消す額の貴局控除対象額 A_B111-010-24-20
            Me.ReportText(report, "WA-B111-010-24(09)", HtsReportCommon.NRSetFormat(. _
            NZenkiKobetsuUrikakeTokiTaishoTotal, "#,###,###,###,###", 19, True))
            'Ⅶ　02と23と24のSELECTLは24に含まれ23とは重ならない
            Me.ReportText(report, "WA-B111-010-25(09)", HtsReportCommon.NRSetFormat(. _
            NSelect23Or24Total, "#,###,###,###,###", 19, True))

        End With
    End Sub

    ''' <summary>
    ''' Every value is written twice with one call: once under objname and once under objname with
    ''' "-S" added.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
        ' Both objects get the same value, so the layer chosen in OutputEdit decides which one
        ' appears, and nothing has to be written per layer.
        report.Text(objname & "-S", value)
    End Sub

End Class
End Namespace
