' Fills one report form from three typed datasets carried in the output info. OutputEdit opens the
' form, sets layers by print kind, positions it and calls EditDataSet, and a Finally block closes
' the form even when editing throws. EditDataSet fills new typed datasets from the matching
' tables, seeds any empty table with one row holding only the office and client IDs, and passes
' them to EditDataSetB11x02. That method reads the first B11x02 row and writes formatted text and
' visibility flags to named report fields.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    <ClassVersion("1.6.0")> _
Public Class HtsB11x02Edit
        Inherits EditBase
    Private Const ClassName As String = "HtsB11x02Edit"
    ''' <summary>
    ''' Seeding each empty table with one row means EditDataSetB11x02 can read Item(0) without
    ''' checking the count first.
    ''' </summary>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        '   １．帳票出力データの作成

        Dim b11x02 As HtsB11x02Data                                          'B11x02
        Dim common As CmmKomonsakiInfoData = New CmmKomonsakiInfoData()     '共通基本情報
        Dim htsBasic As HtsBasicInfoData = New HtsBasicInfoData()           'ＨＴＳ基本情報
        b11x02 = New HtsB11x02Data()
        ' Each typed dataset is filled only through Merge from the table of the same name in
        ' info.Data.
        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        b11x02.Merge(info.Data.Tables("M_HtsB11x02"))

        '-- 共通基本情報
        If 0 = common.M_CmmKomonsakiInfo.Count Then
            ' Only the two ID columns are set on this placeholder row; the other columns are not
            ' assigned here.
            Dim commonRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
            commonRow.JimushoID = UserContext.JimushoID
            commonRow.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonRow)
        End If
        '-- ﾋｯﾄｽ基本情報
        If 0 = htsBasic.M_HtsBasicInfo.Count Then
            Dim basicRow As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
            basicRow.JimushoID = UserContext.JimushoID
            basicRow.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(basicRow)
        End If
        '-- ﾋｯﾄｽ付表
        If 0 = b11x02.M_HtsB11x02.Count Then
            Dim b11x02Row As HtsB11x02Data.M_HtsB11x02Row = b11x02.M_HtsB11x02.NewM_HtsB11x02Row()
            b11x02Row.JimushoID = UserContext.JimushoID
            b11x02Row.NaibuID = UserContext.Komonsaki.NaibuID
            b11x02.M_HtsB11x02.AddM_HtsB11x02Row(b11x02Row)
        End If

        ' The edit call must come before the three Dispose calls, because it reads rows from these
        ' datasets.
        EditDataSetB11x02(Report, common, b11x02, htsBasic)
        common.Dispose()
        htsBasic.Dispose()
        b11x02.Dispose()

    End Sub

    ''' <summary>
    ''' Writes every field from the single B11x02 row, plus the business period and name taken from
    ''' UserContext.
    ''' </summary>
    Private Sub EditDataSetB11x02(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal b11x02 As HtsB11x02Data, ByVal htsBasic As HtsBasicInfoData)
        ' １．帳票出力データの作成

        Dim Bfotmat As String
        Dim FlgYears As Boolean
        Dim rowB11x02 As HtsB11x02Data.M_HtsB11x02Row = b11x02.M_HtsB11x02.Item(0)
        ' This pattern is the default for every field that uses Bfotmat; it is switched below only
        ' when TokiKuriireGaku is positive.
        Bfotmat = "#,###,###,###,###"

        ' With a positive TokiKuriireGaku, the two ratio fields use the plain ratio columns;
        ' otherwise they use the N-prefixed columns.
        If rowB11x02.TokiKuriireGaku > 0 Then
            Bfotmat = "#,###,###,###,##0"

            report.Text("WA-B110-020-RITU-03", NRSetFormat(rowB11x02.HempinRitsu, "0.000", 5, False))
            report.Text("WA-B110-020-RITU-07", NRSetFormat(rowB11x02.BaibaiRiekiRitsu, "0.000", 5, False))
        Else
            ' If TokiKuriireGaku is 0 and HempinRitsu is 0, RITU-03 is written as an empty string
            ' rather than a formatted NHempinRitsu.
            If rowB11x02.HempinRitsu = 0 Then

                report.Text("WA-B110-020-RITU-03", "")
            Else
                report.Text("WA-B110-020-RITU-03", NRSetFormat(rowB11x02.NHempinRitsu, "0.000", 5, False))
            End If

            If rowB11x02.BaibaiRiekiRitsu = 0 Then

                report.Text("WA-B110-020-RITU-07", "")
            Else
                report.Text("WA-B110-020-RITU-07", NRSetFormat(rowB11x02.NBaibaiRiekiRitsu, "0.000", 5, False))
            End If
        End If

        '-- 様式の左側(帳票左上項目)     
        report.Text("WR-B000-000-ZGYO-ZI",
            CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))                     '事業年度自
        report.Text("WR-B000-000-ZGYO-IT",
            CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))                       '事業年度至
        report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)                    '事業者名

        '-- 当期の事項
        report.Text("WA-B110-020-01", NRSetFormat(rowB11x02.NHempinUriageDaka, "#,###,###,###,###", 19, False))
        report.Text("WA-B110-020-02", NRSetFormat(rowB11x02.NHempinBaibaiTotal, "#,###,###,###,###", 19, False))
        report.Text("WA-B110-020-04", NRSetFormat(rowB11x02.NBaibaiUriageDaka, "#,###,###,###,###", 19, False))
        report.Text("WA-B110-020-05", NRSetFormat(rowB11x02.NBaibaiUriageGenka, "#,###,###,###,###", 19, False))
        report.Text("WA-B110-020-06", NRSetFormat(rowB11x02.NBaibaiSashihikiRieki, Bfotmat, 19, True))
        report.Text("WA-B110-020-08", NRSetFormat(rowB11x02.NTokiKuriireGaku, "#,###,###,###,###", 19, True))
        FlgYears = False
        ' Code "0" fills fields 09 and 10 and clears 11 and 12, and code "1" does the reverse. Any
        ' other code writes none of these four fields and leaves FlgYears False.
        Select Case rowB11x02.KuriireLimitCalcKijunKbn
            Case "0"
                report.Text("WA-B110-020-09", NRSetFormat(rowB11x02.NKuriireLimitUrikakeKijunTotal, "#,###,###,###,###", 19, True))
                report.Text("WA-B110-020-10", NRSetFormat(rowB11x02.NKuriireLimitUrikakeKijunLimitGaku, Bfotmat, 19, True))
                report.Text("WA-B110-020-11", "")
                report.Text("WA-B110-020-12", "")

                ' For a business year starting after the fixed cutoff, the numerator value goes
                ' into a text field. For an earlier start, FlgYears is set instead, so the fixed
                ' fraction objects are shown.
                If DateValue("2021/03/31") < UserContext.Komonsaki.FromJigyoNendo Then
                    report.Text("KuriireLimitKijunLimitGakuBunshi1", NRSetFormat(rowB11x02.NKuriireLimitKijunLimitGakuBunshi, "##", 2, False))
                Else
                    FlgYears = True
                End If

            Case "1"
                report.Text("WA-B110-020-09", "")
                report.Text("WA-B110-020-10", "")
                report.Text("WA-B110-020-11", NRSetFormat(rowB11x02.NKuriireLimitUriageKijunTotal, "#,###,###,###,###", 19, True))
                report.Text("WA-B110-020-12", NRSetFormat(rowB11x02.NKuriireLimitUriageKijunLimitGaku, Bfotmat, 19, True))

                If DateValue("2021/03/31") < UserContext.Komonsaki.FromJigyoNendo Then
                    report.Text("KuriireLimitKijunLimitGakuBunshi2", NRSetFormat(rowB11x02.NKuriireLimitKijunLimitGakuBunshi, "##", 2, False))
                Else
                    FlgYears = True
                End If

        End Select
        ' The same flag drives both the Urikake and Uriage fraction objects, whichever basis code
        ' was selected.
        report.Visible("KuriireLimitUrikakeKijunLimitGaku_Bunshi-O", FlgYears)
        report.Visible("KuriireLimitUrikakeKijunLimitGaku_Bunshi-U", FlgYears)
        report.Visible("KuriireLimitUrikakeKijunLimitGaku_Bunbo-O", FlgYears)
        report.Visible("KuriireLimitUrikakeKijunLimitGaku_Bunbo-U", FlgYears)
        report.Visible("KuriireLimitUriageKijunLimitGaku_Bunshi-O", FlgYears)
        report.Visible("KuriireLimitUriageKijunLimitGaku_Bunshi-U", FlgYears)
        report.Visible("KuriireLimitUriageKijunLimitGaku_Bunbo-O", FlgYears)
        report.Visible("KuriireLimitUriageKijunLimitGaku_Bunbo-U", FlgYears)
        ' Field 13 uses Bfotmat like fields 06, 10 and 12, so all four follow the TokiKuriireGaku
        ' test made at the top.
        report.Text("WA-B110-020-13", NRSetFormat(rowB11x02.NKuriireLimitChokaGaku, Bfotmat, 19, True))
        rowB11x02 = Nothing

        ' The fixed year text is written only when the shared report info has Etax set; otherwise
        ' the field is left untouched.
        If ReportCommonInfo.Instance.Etax Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

    End Sub

    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        'フォームオープン
        Report.FormOpen("CORHTB20", False)

        Try
            '   レイヤー制御
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.Son
                Case PrintSyurui.Otu
                    Report.LayerSet("A,B,C")
            End Select

            ' Positioning runs before the data edit, so every field written by EditDataSet lands
            ' on the positioned form.
            PositionSetting(Report, info)

            '   --- 帳票毎の差分追加部分ここから 
            '   ---------------------------
            EditDataSet(Report, info)
            '   ---------------------------
            '   --- 帳票毎の差分追加部分分ここまで
        Finally
            '   フォームクローズ
            Report.FormClose()
        End Try

    End Sub
End Class
End Namespace
