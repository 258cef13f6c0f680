' Fills a second report form whose header totals come from one M_HtsB06x11 row and whose two
' detail tables each fill up to six numbered lines. OutputEdit opens the form, sets layers for
' normal print, runs PositionSetting and the public EditDataSet, and closes the form in a Finally
' block. The public EditDataSet merges five tables from info.Data and adds a blank row keyed to
' the current office and client to each empty one. It then hands the datasets to three private
' writers in turn: header, M_HtsB06x11xUriageMeisai lines and M_HtsB06x11xShikenMeisai lines. All
' five datasets are disposed after the writers return.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
<ClassVersion("11.4.1")> _
Public Class HtsB06x11Edit
    Inherits EditBase
    ''' <summary>
    ''' Form ID opened by OutputEdit for every print type.
    ''' </summary>
    Private Const FormName As String = "CORHT6B0"

    ''' <summary>
    ''' FormOpen is called before the Try, so a failed open propagates without FormClose, while the
    ''' Finally closes the form after both success and an exception from the steps inside.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        '帳票を開く
        Report.FormOpen(FormName, False)

        Try
            '----------------------------------------------------
            '【レイヤー設定】
            '  ０．Ｌ
            '----------------------------------------------------
            Dim printType As PrintSyurui
            printType = ReportCommonInfo.Instance.PrintSyurui
            Select Case printType
                Case PrintSyurui.縮小
                    'なし

                Case PrintSyurui.ＰＤＦ
                    'なし

                Case PrintSyurui.通常
                    ' Normal print enables layers A and B; reduced and PDF output leave layers
                    ' unset.
                    Report.LayerSet("A,B")

            End Select

            ''位置補正
            PositionSetting(Report, info)

            EditDataSet(Report, info)

        Finally
            '帳票を閉じる
            Report.FormClose()

        End Try

    End Sub

    ''' <summary>
    ''' OutputEdit's call resolves to this two-argument overload, while the four-argument Private
    ''' overload writes the header.
    ''' </summary>
    Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Each table is merged into its own new typed dataset, so the placeholder rows added below
        ' stay local and info.Data is left as it was.
        Dim cmmKomonsaki As New CmmKomonsakiInfoData()
        Dim htsBasicInfoData As New HtsBasicInfoData()
        Dim htsB06x11Data As New HtsB06x11Data()
        Dim uriageMeisai As New HtsB06x11xUriageMeisaiData()
        Dim shikenMeisai As New HtsB06x11xShikenMeisaiData()

        ''ファクト吸い出し
        cmmKomonsaki.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        htsBasicInfoData.Merge(info.Data.Tables("M_HtsBasicInfo"))
        htsB06x11Data.Merge(info.Data.Tables("M_HtsB06x11"))
        uriageMeisai.Merge(info.Data.Tables("M_HtsB06x11xUriageMeisai"))
        shikenMeisai.Merge(info.Data.Tables("M_HtsB06x11xShikenMeisai"))

        ''以下、顧問先行データの作成

        '顧問先情報
        Dim KomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        ' NewM_CmmKomonsakiInfoRow only creates a detached row, so the table's count is still 0 at
        ' the later check, and the row is added there after its keys are set.
        If (0 = cmmKomonsaki.M_CmmKomonsakiInfo.Count) Then
            KomonsakiInfo = cmmKomonsaki.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
        Else
            KomonsakiInfo = cmmKomonsaki.M_CmmKomonsakiInfo.Item(0)
        End If

        Dim testBasicInfo As HtsBasicInfoData.M_HtsBasicInfoRow
        If (0 = htsBasicInfoData.M_HtsBasicInfo.Count) Then
            testBasicInfo = htsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
        Else
            testBasicInfo = htsBasicInfoData.M_HtsBasicInfo.Item(0)
        End If

        '顧問先情報がない場合新規行を作成
        If (0 = cmmKomonsaki.M_CmmKomonsakiInfo.Count) Then
            ' Only JimushoID and NaibuID are set on the placeholder; other columns keep their
            ' defaults.
            KomonsakiInfo.JimushoID = UserContext.JimushoID
            KomonsakiInfo.NaibuID = UserContext.Komonsaki.NaibuID
            cmmKomonsaki.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(KomonsakiInfo)
        End If
        '基本情報がない場合新規行を作成
        If (0 = htsBasicInfoData.M_HtsBasicInfo.Count) Then
            testBasicInfo.JimushoID = UserContext.JimushoID
            testBasicInfo.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasicInfoData.M_HtsBasicInfo.AddM_HtsBasicInfoRow(testBasicInfo)
        End If

        If (0 = htsB06x11Data.M_HtsB06x11.Count) Then
            Dim B06x11 As HtsB06x11Data.M_HtsB06x11Row
            B06x11 = htsB06x11Data.M_HtsB06x11.NewM_HtsB06x11Row

            B06x11.JimushoID = UserContext.JimushoID
            B06x11.NaibuID = UserContext.Komonsaki.NaibuID

            '収入金額合計等入力-明細の新規行を作成
            htsB06x11Data.M_HtsB06x11.AddM_HtsB06x11Row(B06x11)

        End If

        If (0 = uriageMeisai.M_HtsB06x11xUriageMeisai.Count) Then
            Dim uriageMeisaiRow As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow
            uriageMeisaiRow = uriageMeisai.M_HtsB06x11xUriageMeisai.NewM_HtsB06x11xUriageMeisaiRow

            uriageMeisaiRow.JimushoID = UserContext.JimushoID
            uriageMeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
            uriageMeisaiRow.MeisaiID = 0

            '売上金額_明細表の新規行を作成
            uriageMeisai.M_HtsB06x11xUriageMeisai.AddM_HtsB06x11xUriageMeisaiRow(uriageMeisaiRow)
        End If

        ' The adjustment table gets the same single MeisaiID 0 placeholder when empty.
        If (0 = shikenMeisai.M_HtsB06x11xShikenMeisai.Count) Then
            Dim shikenMeisaiRow As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow
            shikenMeisaiRow = shikenMeisai.M_HtsB06x11xShikenMeisai.NewM_HtsB06x11xShikenMeisaiRow

            shikenMeisaiRow.JimushoID = UserContext.JimushoID
            shikenMeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
            shikenMeisaiRow.MeisaiID = 0

            '調整計算_明細表の新規行を作成
            shikenMeisai.M_HtsB06x11xShikenMeisai.AddM_HtsB06x11xShikenMeisaiRow(shikenMeisaiRow)
        End If

        ' The writers run header first, then sales lines, then adjustment lines; the two line
        ' writers read row 0 of htsBasicInfoData, which exists by now.
        Call EditDataSet(report, cmmKomonsaki, htsBasicInfoData, htsB06x11Data)
        Call EditDataSetUriageMeisai(report, htsBasicInfoData, uriageMeisai)
        Call EditDataSetShikenMeisai(report, htsBasicInfoData, shikenMeisai)

        ' Disposal follows the three writers because they read rows owned by these datasets.
        cmmKomonsaki.Dispose()
        htsBasicInfoData.Dispose()
        htsB06x11Data.Dispose()
        uriageMeisai.Dispose()
        shikenMeisai.Dispose()

    End Sub

    ''' <summary>
    ''' Writes the period dates, client name and five M_HtsB06x11 totals; row 0 exists because the
    ''' caller adds a placeholder when the table is empty.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, _
                            ByVal komonsaki As CmmKomonsakiInfoData, _
                            ByVal htsBasic As HtsBasicInfoData, _
                            ByVal chohyoData As HtsB06x11Data)

        '事業年度
        report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))

        '事業年度 終了日
        report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))

        '基本事項商号    
        report.Text("KomonsakiName", UserContext.Komonsaki.Name)

        Dim b06x11Row As HtsB06x11Data.M_HtsB06x11Row
        ' Only the first M_HtsB06x11 row is printed, and any further rows are ignored.
        b06x11Row = chohyoData.M_HtsB06x11.Item(0)

        '改訂後売上_当期の額
        report.Text("KaiteiUriageToki", HtsReportCommon.NRSetFormat(b06x11Row.NKaiteiUriageToki, "#,###,###,###,###", 19, True))

        '改訂後売上_計の額
        report.Text("KaiteiUriageKei", HtsReportCommon.NRSetFormat(b06x11Row.NKaiteiUriageKei, "#,###,###,###,###", 19, True))

        ' HeikinUriage uses the same amount pattern and 19-character width as the other totals.
        report.Text("HeikinUriage", HtsReportCommon.NRSetFormat(b06x11Row.NHeikinUriage, "#,###,###,###,###", 19, True))

        '調整計算上の試験研究費の額(改訂前)の額_計の額
        report.Text("ChoseiKaiteiShikenGakuKei", HtsReportCommon.NRSetFormat(b06x11Row.NChoseiKaiteiShikenGakuKei, "#,###,###,###,###", 19, True))

        '調整計算上の比較試験研究費の額の額
        report.Text("ChoseiHikakuShikenGaku", HtsReportCommon.NRSetFormat(b06x11Row.NChoseiHikakuShikenGaku, "#,###,###,###,###", 19, True))

        b06x11Row = Nothing

        'e-Tax時
        If (ReportCommonInfo.Instance.Etax) Then
            ' Only e-Tax output gets the fixed DEN-TEKIYONENDO text, matching HtsB06x10Edit.
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

    End Sub

    ''' <summary>
    ''' Writes up to six sales lines, where line n fills the fields named with suffix n, for n from
    ''' 1 to 6. With two rows, fields 1 and 2 are written and fields 3 to 6 are left untouched; rows
    ''' beyond the sixth are never printed.
    ''' </summary>
    Private Sub EditDataSetUriageMeisai(ByVal report As EngineBase, _
                                        ByVal htsBasic As HtsBasicInfoData, _
                                        ByVal chohyoUriageMeisai As HtsB06x11xUriageMeisaiData)

        '明細の表示件数
        Dim meisaiRowCount As Integer
        Dim i As Integer
        Dim lineNO As Integer

        Dim uriageMeisai As HtsB06x11xUriageMeisaiData = chohyoUriageMeisai

        meisaiRowCount = uriageMeisai.M_HtsB06x11xUriageMeisai.Count

        For i = 0 To 5

            If i < meisaiRowCount Then

                Dim uriageMeisaiRow As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow = uriageMeisai.M_HtsB06x11xUriageMeisai.Item(i)

                ' lineNO is the 1-based field suffix; DBNull From and To dates print the
                ' CreateNDateString mask instead of a formatted date.
                lineNO = i + 1

                '明細_売上事業年度From
                If (uriageMeisaiRow.NUriageJigyoNendoFrom IsNot DBNull.Value) Then
                    report.Text("UriageJigyoNendoFrom" + lineNO.ToString(), HtsReportCommon.CreateDateString(uriageMeisaiRow.NUriageJigyoNendoFrom, True, False))
                Else
                    report.Text("UriageJigyoNendoFrom" + lineNO.ToString(), CreateNDateString())
                End If

                '明細_売上事業年度To
                If (uriageMeisaiRow.NUriageJigyoNendoTo IsNot DBNull.Value) Then

                    report.Text("UriageJigyoNendoTo" + lineNO.ToString(), HtsReportCommon.CreateDateString(uriageMeisaiRow.NUriageJigyoNendoTo, True, False))

                Else

                    report.Text("UriageJigyoNendoTo" + lineNO.ToString(), CreateNDateString())

                End If

                '明細_売上金額
                report.Text("UriageKin" + lineNO.ToString(), HtsReportCommon.NRSetFormat(uriageMeisaiRow.NUriageKin, "#,###,###,###,###", 19, True))

                '明細_連結月数
                report.Text("RenketsuGetsusu" + lineNO.ToString(), HtsReportCommon.NRSetFormat(uriageMeisaiRow.NRenketsuGetsusu, "##", 2, False))

                ' JigyoNendoTsukiRoundUp comes from basic-info row 0, not from the line, and is
                ' written only when the line's RenketsuGetsusu is above 0; a line with 0 or fewer
                ' months leaves that field blank. Month values use "##" in a 2-character field.
                If (uriageMeisaiRow.RenketsuGetsusu > 0) Then

                    '明細_事業年度月数_ROUN_UP
                    report.Text("JigyoNendoTsukiRoundUp" + lineNO.ToString(), HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo.Item(0).NJigyoNendoTsukiRoundUp, "##", 2, False))

                End If

                '売上金額の計_改訂後売上_当期の額の額
                report.Text("KaiteiUriage" + lineNO.ToString(), HtsReportCommon.NRSetFormat(uriageMeisaiRow.NKaiteiUriage, "#,###,###,###,###", 19, True))


                uriageMeisaiRow = Nothing

            End If

        Next  '明細の行数分ループ

        uriageMeisai = Nothing

    End Sub

    ''' <summary>
    ''' Same six-line scheme as EditDataSetUriageMeisai, applied to M_HtsB06x11xShikenMeisai rows
    ''' and the Chosei-prefixed fields.
    ''' </summary>
    Private Sub EditDataSetShikenMeisai(ByVal report As EngineBase, _
                                    ByVal htsBasic As HtsBasicInfoData, _
                                    ByVal chohyoShikenMeisai As HtsB06x11xShikenMeisaiData)

        '明細の表示件数
        Dim meisaiRowCount As Integer
        Dim i As Integer
        Dim lineNO As Integer

        Dim shikenMeisai As HtsB06x11xShikenMeisaiData = chohyoShikenMeisai
        meisaiRowCount = shikenMeisai.M_HtsB06x11xShikenMeisai.Count

        For i = 0 To 5

            If i < meisaiRowCount Then

                Dim shikenMeisaiRow As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow = shikenMeisai.M_HtsB06x11xShikenMeisai.Item(i)

                lineNO = i + 1

                '明細_支出事業年度From
                If (shikenMeisaiRow.NChoseiJigyoNendoFrom IsNot DBNull.Value) Then
                    report.Text("ChoseiJigyoNendoFrom" + lineNO.ToString(), HtsReportCommon.CreateDateString(shikenMeisaiRow.NChoseiJigyoNendoFrom, True, False))
                Else
                    report.Text("ChoseiJigyoNendoFrom" + lineNO.ToString(), CreateNDateString())
                End If

                '明細_支出事業年度To
                If (shikenMeisaiRow.NChoseiJigyoNendoTo IsNot DBNull.Value) Then
                    report.Text("ChoseiJigyoNendoTo" + lineNO.ToString(), HtsReportCommon.CreateDateString(shikenMeisaiRow.NChoseiJigyoNendoTo, True, False))
                Else
                    report.Text("ChoseiJigyoNendoTo" + lineNO.ToString(), CreateNDateString())
                End If

                '明細_調整額の計算用(当期)
                report.Text("ChoseiKin" + lineNO.ToString(), HtsReportCommon.NRSetFormat(shikenMeisaiRow.NChoseiKin, "#,###,###,###,###", 19, True))

                '明細_調整額の計算用月数(当期)
                report.Text("ChoseiRenketsuGetsusu" + lineNO.ToString(), HtsReportCommon.NRSetFormat(shikenMeisaiRow.NChoseiRenketsuGetsusu, "##", 2, False))

                ' As with the sales lines, the basic-info month count prints only when
                ' ChoseiRenketsuGetsusu is above 0.
                If (shikenMeisaiRow.ChoseiRenketsuGetsusu > 0) Then

                    '明細_事業年度月数_ROUN_UP
                    report.Text("ChoseiJigyoNendoTsukiRoundUp" + lineNO.ToString(), HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo.Item(0).NJigyoNendoTsukiRoundUp, "##", 2, False))

                End If

                '明細_調整計算上の試験研究費の額(改訂前)【売上に連動しない】
                report.Text("ChoseiKaiteiShikenGaku" + lineNO.ToString(), HtsReportCommon.NRSetFormat(shikenMeisaiRow.NChoseiKaiteiShikenGaku, "#,###,###,###,###", 19, True))

                shikenMeisaiRow = Nothing

            End If

        Next  '明細の行数分ループ

        shikenMeisai = Nothing

    End Sub

    '+----------------------------------------------+
    '| Function      ：CreateNDateString            |
    '+----------------------------------------------+

    Private Function CreateNDateString() As String
        ' Returns a fixed mask of spaces and two dots that fills a date field whose column is
        ' DBNull, keeping the printed layout of an empty date.
        Return "　  .  ."
    End Function

End Class
End Namespace
