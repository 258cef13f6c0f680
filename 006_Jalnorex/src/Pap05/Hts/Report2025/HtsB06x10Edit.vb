' Fills one report form from two typed datasets. OutputEdit opens the form, switches layers by the
' print type held in ReportCommonInfo.Instance, runs PositionSetting and then EditDataSet, and
' closes the form once it is open, on success or on failure. EditDataSet merges the M_HtsBasicInfo
' and M_HtsB06x10 tables out of info.Data and adds a keyed blank row when either is empty. It then
' writes amounts, rates and e-Tax codes into named fields. Several rates print only when nonzero,
' and one prints only for periods starting up to a cutoff date.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
Public Class HtsB06x10Edit
    Inherits EditBase

    ''' <summary>
    ''' Every print type sets position and data and then closes the form; only the normal print
    ''' type sets the layers.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Const sFormName As String = "CORHT6A0"
        ' bInit turns True only once FormOpen returns, so the Catch closes the form only when it
        ' was opened; a failure inside FormOpen is rethrown with no FormClose.
        Dim bInit As Boolean
        bInit = False
        Try

            Report.FormOpen(sFormName, False)
            bInit = True

            ' Lへの移行
            Dim printType As PrintSyurui
            ' The print type comes from ReportCommonInfo.Instance, not from info; reduced and PDF
            ' output set no layers.
            printType = ReportCommonInfo.Instance.PrintSyurui
            Select Case printType
                Case PrintSyurui.縮小
                    '処理無し

                Case PrintSyurui.ＰＤＦ
                    '処理無し

                Case PrintSyurui.通常
                    ' Normal print enables layers A, B and C, while HtsB06x11Edit enables only A
                    ' and B.
                    Report.LayerSet("A,B,C")

            End Select
            '位置補正
            PositionSetting(Report, info)

            EditDataSet(Report, info)
            If bInit Then
                Report.FormClose()
                bInit = False
            End If
        Catch ex As Exception

            '例外が発生した時
            If bInit Then
                Report.FormClose()
            End If

            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Amounts are formatted with DEFAULT_DISP_FORMAT in a 19-character field; rates first pass
    ''' through RoundDownAfterPoint with 3 digits and are then formatted as "0.000" in a 7-character
    ''' field.
    ''' </summary>
    Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Const DEFAULT_DISP_FORMAT As String = "#,###,###,###,###"

        Dim htsBasic As New HtsBasicInfoData
        Dim choseiKaitei As New HtsB06x10Data
        Dim meisai As HtsB06x10Data.M_HtsB06x10Row
        Dim flgDate As Boolean = True             '用途:事業年度比較判定

        ' Merge copies the tables into fresh typed datasets, so the placeholder rows added below
        ' never reach info.Data.
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        choseiKaitei.Merge(info.Data.Tables("M_HtsB06x10"))

        ' Period dates and client name come from UserContext, so they print even when both tables
        ' are empty.
        ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))
        ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))
        ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

        ' Only the first M_HtsB06x10 row is used. With no saved rows an empty row stands in, so
        ' the figures stay blank and the rest of the form is still written.
        If htsBasic.M_HtsBasicInfo.Count = 0 Then
            Dim base_ As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
            base_.JimushoID = UserContext.JimushoID
            base_.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(base_)
        End If
        If choseiKaitei.M_HtsB06x10.Count = 0 Then
            Dim base As HtsB06x10Data.M_HtsB06x10Row = choseiKaitei.M_HtsB06x10.NewM_HtsB06x10Row()
            base.JimushoID = UserContext.JimushoID
            base.NaibuID = UserContext.Komonsaki.NaibuID
            choseiKaitei.M_HtsB06x10.AddM_HtsB06x10Row(base)
        End If
        meisai = choseiKaitei.M_HtsB06x10(0)


        ' Row 0 of M_HtsBasicInfo always exists here because of the placeholder logic above.
        ReportText(report, "ShikenKenkyuhi", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NShikenKenkyuhi, DEFAULT_DISP_FORMAT, 19, True))
        ReportText(report, "TokubetsuKenkyuhiIgai", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NTokubetsuKenkyuhiIgai, DEFAULT_DISP_FORMAT, 19, True))
        ReportText(report, "KojoTaishoTokubetsuShikenKenkyuhiGaku", HtsReportCommon.NRSetFormat(meisai.NKojoTaishoTokubetsuShikenKenkyuhiGaku, DEFAULT_DISP_FORMAT, 19, True))
        ReportText(report, "KojoTaishoShikenKenkyuhiGaku", HtsReportCommon.NRSetFormat(meisai.NKojoTaishoShikenKenkyuhiGaku, DEFAULT_DISP_FORMAT, 19, True))

        ReportText(report, "HikakuShikenKenkyuhi", HtsReportCommon.NRSetFormat(meisai.NHikakuShikenKenkyuhi, DEFAULT_DISP_FORMAT, 19, True))
        ReportText(report, "ZogenShikenKenkyuhi", HtsReportCommon.NRSetFormat(meisai.NZogenShikenKenkyuhi, DEFAULT_DISP_FORMAT, 19, True))
        ReportText(report, "ZogenShikenKenkyuhiRate", HtsReportCommon.NRSetFormat(Framework.Library.Math.RoundDownAfterPoint(meisai.ZogenShikenKenkyuhiRate, 3), "0.000", 7, True))
        ReportText(report, "HeikinUriageKingaku", HtsReportCommon.NRSetFormat(meisai.NHeikinUriageKingaku, DEFAULT_DISP_FORMAT, 19, True))
        ' ShikenKenkyuhiRate prints only when the basic-info ShikenKenkyuhi is nonzero; the test
        ' reads the plain ShikenKenkyuhi column, while the amount printed above uses
        ' NShikenKenkyuhi.
        If Not (htsBasic.M_HtsBasicInfo(0).ShikenKenkyuhi = 0) Then
            ReportText(report, "ShikenKenkyuhiRate", HtsReportCommon.NRSetFormat(Framework.Library.Math.RoundDownAfterPoint(meisai.ShikenKenkyuhiRate, 3), "0.000", 7, True))
        End If

        ReportText(report, "ZeigakuKojoRate", HtsReportCommon.NRSetFormat(Framework.Library.Math.RoundDownAfterPoint(meisai.ZeigakuKojoRate, 3), "0.000", 7, True))
        ' A zero ZeigakuKojoRateOver10Per leaves its field unwritten rather than printing a zero
        ' rate.
        If Not (meisai.ZeigakuKojoRateOver10Per = 0) Then
            ReportText(report, "ZeigakuKojoRateOver10Per", HtsReportCommon.NRSetFormat(Framework.Library.Math.RoundDownAfterPoint(meisai.ZeigakuKojoRateOver10Per, 3), "0.000", 7, True))
        End If
        ReportText(report, "ZeigakuKojoRateResult", HtsReportCommon.NRSetFormat(Framework.Library.Math.RoundDownAfterPoint(meisai.ZeigakuKojoRateResult, 3), "0.000", 7, True))

        '日付判定
        If (UserContext.Komonsaki.FromJigyoNendo < #4/1/2023#) Then
            flgDate = False
        End If

        ReportText(report, "ChushoKigyoKojoGendoGaku", HtsReportCommon.NRSetFormat(meisai.NChushoKigyoKojoGendoGaku, DEFAULT_DISP_FORMAT, 19, True))
        '法人税額_ﾁｪｯｸﾘｽﾄの計算表
        ReportText(report, "TokiHojinzeigaku", HtsReportCommon.NRSetFormat(meisai.NTokiHojinzeigaku, DEFAULT_DISP_FORMAT, 19, True))
        '特例控除率_ﾁｪｯｸﾘｽﾄの計算表
        If (UserContext.Komonsaki.FromJigyoNendo <= #3/31/2026#) Then
            If Not (meisai.TokureiKasanRate = 0) Then
                ReportText(report, "TokureiKasanRate", HtsReportCommon.NRSetFormat(Framework.Library.Math.RoundDownAfterPoint(meisai.TokureiKasanRate, 3), "0.000", 7, True))
            End If
        End If
        '研究開発税制の措置による特別控除額の計算表
        ReportText(report, "KenkyuhiTokiZeigakuKijungaku", HtsReportCommon.NRSetFormat(meisai.NKenkyuhiTokiZeigakuKijungaku, DEFAULT_DISP_FORMAT, 19, True))

        If (ReportCommonInfo.Instance.Etax) Then
            ' The e-Tax code is "3" when 0.025 plus TokureiKasanRate does not exceed
            ' ZeigakuKojoRateOver5Per, otherwise "2": rates 0.01 and 0.04 give 0.035 <= 0.04 and
            ' "3", while 0.01 and 0.03 give 0.035 > 0.03 and "2".
            If ((0.025D + meisai.TokureiKasanRate) <= meisai.ZeigakuKojoRateOver5Per) Then
                ReportText(report, "DEN-KenkyuhiTokiZeigakuKijungakuKbn", "3")
            Else
                ReportText(report, "DEN-KenkyuhiTokiZeigakuKijungakuKbn", "2")
            End If
        End If

        ReportText(report, "SogakuKojoKanogaku", HtsReportCommon.NRSetFormat(meisai.NSogakuKojoKanogaku, DEFAULT_DISP_FORMAT, 19, True))

        ' The four DelLineTsusanHojin objects are set visible on every run, whatever the data
        ' holds.
        report.Visible("DelLineTsusanHojin-O1", True)
        report.Visible("DelLineTsusanHojin-U1", True)
        report.Visible("DelLineTsusanHojin-O2", True)
        report.Visible("DelLineTsusanHojin-U2", True)

        ReportText(report, "SogakuChokaKoseigaku", HtsReportCommon.NRSetFormat(meisai.NSogakuChokaKoseigaku, DEFAULT_DISP_FORMAT, 19, True))
        ReportText(report, "SogakuTokiKojoGaku", HtsReportCommon.NRSetFormat(meisai.NSogakuTokiKojoGaku, DEFAULT_DISP_FORMAT, 19, True))

                'e-Tax時
                If (ReportCommonInfo.Instance.Etax) Then
                    ' Only e-Tax output gets this fixed DEN-TEKIYONENDO text; HtsB06x11Edit writes
                    ' the same value.
                    ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
                End If

        ' Disposal comes after the last field is written because meisai is a row of choseiKaitei.
        htsBasic.Dispose()
        choseiKaitei.Dispose()
    End Sub

    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)

        report.Text(objname, value)
    End Sub

End Class
End Namespace
