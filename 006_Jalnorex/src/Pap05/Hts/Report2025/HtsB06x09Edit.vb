' Fills a form for the customer copy from the basic-info and B06x09 tables. OutputEdit opens the
' form and, for the Kokyaku print kind, sets layers A, B and C, lays the form out and calls the
' public EditDataSet. A form still open after the Select is closed, and a failure closes it before
' rethrowing. EditDataSet merges both tables into typed datasets and adds a default row keyed to
' the current office and client when either table is empty. It then passes row 0 to a private
' overload that writes amounts, rates, marks and cutoff-dependent strike lines through ReportText.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025
<ClassVersion("11.4.0")>
Public Class HtsB06x09Edit

    Inherits EditBase

    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Const KEPI = "CORHT690"
        Dim fOpen As Boolean = False

        Try
            Report.FormOpen(KEPI, False)
            fOpen = True

            Select Case ReportCommonInfo.Instance.PrintSyurui

                Case PrintSyurui.NoPrint

                    '印刷無し

                Case PrintSyurui.Bank
                    '行内用紙出力

                Case PrintSyurui.Kokyaku
                    '顧客控出力(A,B,C)

                    Dim layerCode As String = "A,B,C"

                    ' レイヤー制御付きでカレントページを設定する
                    Report.LayerSet(layerCode)

                    ' 別表のレイアウトを設定する
                    PositionSetting(Report, info)

                    EditDataSet(Report, info)
                    '帳票クローズ
                    Report.FormClose()
                    fOpen = False

            End Select

            ' fOpen is still True here only for NoPrint and Bank, which open the form but write
            ' nothing; this close covers those cases.
            If fOpen = True Then
                Report.FormClose()
                fOpen = False
            End If

        Catch ex As Exception
            ' Closes only a form that FormOpen actually opened, then passes the exception on.
            If fOpen = True Then
                Report.FormClose()
            End If
            Throw ex
        End Try
    End Sub

#Region "■ 帳票編集 ■"
    ''' <summary>
    ''' 帳票編集用データセットの作成
    ''' </summary>
    ''' <param name="report">出力[帳票用データセットオブジェクトを使って帳票の編集をする]</param>
    ''' <param name="info">入力[検索処理で作成する帳票編集用データを格納する編集処理用データセットオブジェクト]</param>
    ''' <remarks></remarks>
    Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim htsBasic As New HtsBasicInfoData
        Dim htsB06x09 As New HtsB06x09Data

        ' データセットのデータをマージする
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        htsB06x09.Merge(info.Data.Tables("M_HtsB06x09"))

        'データの取得
        If htsBasic.M_HtsBasicInfo.Count = 0 Then
            ' データなしの場合
            Dim base_ As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
            ' When a table is empty, it gets one new row in which only JimushoID and NaibuID are
            ' set from UserContext. Row 0 then exists for the reads that follow, and every other
            ' column keeps the default the typed table defines.
            base_.JimushoID = UserContext.JimushoID
            base_.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(base_)
        End If
        If htsB06x09.M_HtsB06x09.Count = 0 Then
            ' データなしの場合
            Dim base As HtsB06x09Data.M_HtsB06x09Row = htsB06x09.M_HtsB06x09.NewM_HtsB06x09Row()
            ' The same fallback applies to the B06x09 table, so the fields printed from a default
            ' row show whatever its column defaults produce.
            base.JimushoID = UserContext.JimushoID
            base.NaibuID = UserContext.Komonsaki.NaibuID
            htsB06x09.M_HtsB06x09.AddM_HtsB06x09Row(base)
        End If

        ' The private overload receives the whole basic-info dataset but only row 0 of B06x09.
        ' Neither dataset is used after this call, so both are disposed here.
        EditDataSet(report, htsBasic, htsB06x09.M_HtsB06x09(0))
        htsBasic.Dispose()
        htsB06x09.Dispose()

    End Sub

#End Region

#Region "■ 帳票編集 ■"
    ''' <summary>
    ''' 帳票編集用データセットの作成
    ''' </summary>
    ''' <param name="report">出力[帳票用データセットオブジェクトを使って帳票の編集をする]</param>
    ''' <param name="htsBasic">M_HtsBasicInfoを格納する編集処理用データセットオブジェクト</param>
    ''' <param name="beppyoRow">M_HtsB06x09を格納する編集処理用データセットオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal htsBasic As HtsBasicInfoData, ByVal beppyoRow As HtsB06x09Data.M_HtsB06x09Row)
        '増減試験研究費割合(小数第四位以降切り捨て)
        Dim zogenShikenKenkyuhiRate As Decimal = 0
        If beppyoRow.HikakuShikenKenkyuhi <> 0 Then
            zogenShikenKenkyuhiRate = beppyoRow.ZogenShikenKenkyuhi / beppyoRow.HikakuShikenKenkyuhi
        End If
        Dim ShikenKenkyuhiRate As Decimal = 0
        If beppyoRow.HeikinUriageKingaku <> 0 Then ' 2023/06/08、コメント、数値=0で除計算、
            ShikenKenkyuhiRate = htsBasic.M_HtsBasicInfo(0).ShikenKenkyuhi / beppyoRow.HeikinUriageKingaku
        End If

        ' 事業年度の書き出し
        ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))                            ' 事業年度(自)
        ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))                                ' 事業年度(至)

        ' 顧問先名の表示
        ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

        ' 租税特別措置法$42-４(試験研究を行った場合の法人税額の特別控除）の適用
        If htsBasic.M_HtsBasicInfo(0).TokuteiZeigakuKojoKiteiTekiyoKahi = False Then
            ' False writes an empty string and True writes "可", so the field is blank unless the
            ' flag is set.
            ReportText(report, "TokuteiZeigakuKojoKiteiTekiyoKahi", "") '適用不可
        Else
            ReportText(report, "TokuteiZeigakuKojoKiteiTekiyoKahi", "可") '適用可
        End If

        ' Amount fields use the N-prefixed properties through NRSetFormat, all with the same
        ' grouped pattern in a 19-character field.
        ReportText(report, "ShikenKenkyuhi", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NShikenKenkyuhi, "#,###,###,###,###", 19, True))

        ReportText(report, "TokubetsuKenkyuhiIgai", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NTokubetsuKenkyuhiIgai, "#,###,###,###,###", 19, True))

        ReportText(report, "KojoTaishoTokubetsuShikenKenkyuhiGaku", HtsReportCommon.NRSetFormat(beppyoRow.NKojoTaishoTokubetsuShikenKenkyuhiGaku, "#,###,###,###,###", 19, True))

        ReportText(report, "KojoTaishoShikenKenkyuhiGaku", HtsReportCommon.NRSetFormat(beppyoRow.NKojoTaishoShikenKenkyuhiGaku, "#,###,###,###,###", 19, True))

        ReportText(report, "HikakuShikenKenkyuhi", HtsReportCommon.NRSetFormat(beppyoRow.NHikakuShikenKenkyuhi, "#,###,###,###,###", 19, True))

        ReportText(report, "ZogenShikenKenkyuhi", HtsReportCommon.NRSetFormat(beppyoRow.NZogenShikenKenkyuhi, "#,###,###,###,###", 19, True))

        ' The stored rate is passed to RoundDownAfterPoint with 3 and printed with the
        ' three-decimal "0.000" pattern in 7 characters. The same scheme is used for the later
        ' rates.
        ReportText(report, "ZogenShikenKenkyuhiRate", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.ZogenShikenKenkyuhiRate, 3), "0.000", 7, True))
        ' A period starting on or before the cutoff prints the average sales amount; a later
        ' period leaves the field unwritten.
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") Then
            ReportText(report, "HeikinUriageKingaku", HtsReportCommon.NRSetFormat(beppyoRow.NHeikinUriageKingaku, "#,###,###,###,###", 19, True))
        End If

        ' ShikenKenkyuhiRate needs both an early enough period start and a nonzero ShikenKenkyuhi
        ' in basic info. It uses a 5-character field and False as the last argument, unlike the
        ' 7-character rate fields.
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") AndAlso htsBasic.M_HtsBasicInfo(0).ShikenKenkyuhi <> 0 Then ' 2023/06/08、コメント、数値=0で除計算、
            ReportText(report, "ShikenKenkyuhiRate", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.ShikenKenkyuhiRate, 3), "0.000", 5, False))
        End If

        ' Each of these rates is written only when nonzero, so a zero rate leaves its box
        ' unwritten. ZeigakuKojoRate below, by contrast, is written unconditionally.
        If beppyoRow.ZogenShikenKenkyuhiRateOver2 <> 0 Then
            ReportText(report, "ZogenShikenKenkyuhiRateOver2", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.ZogenShikenKenkyuhiRateOver2, 3), "0.000", 7, True))
        End If
        If beppyoRow.ZogenShikenKenkyuhiRateOver3 <> 0 Then
            ReportText(report, "ZogenShikenKenkyuhiRateOver3", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.ZogenShikenKenkyuhiRateOver3, 3), "0.000", 7, True))
        End If

        If beppyoRow.ZeigakuKojoRateOver10Per <> 0 Then
            ReportText(report, "ZeigakuKojoRateOver10Per", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.ZeigakuKojoRateOver10Per, 3), "0.000", 7, True))
        End If
        ReportText(report, "ZeigakuKojoRate", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.ZeigakuKojoRate, 3), "0.000", 7, True))

        ' The two sets of strike lines are mutually exclusive. Up to the cutoff, the 0.14 set is
        ' shown and the 0.1 set hidden; after the cutoff, the reverse applies.
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") Then
            report.Visible("RateDelLine0.14-O1", True)   'FromJigyoNendo to 2026/03/31
            report.Visible("RateDelLine0.14-U1", True)
            report.Visible("RateDelLine0.14-O2", True)
            report.Visible("RateDelLine0.14-U2", True)
            report.Visible("RateDelLine0.1-O1", False)
            report.Visible("RateDelLine0.1-U1", False)
            report.Visible("RateDelLine0.1-O2", False)
            report.Visible("RateDelLine0.1-U2", False)
        Else
            report.Visible("RateDelLine0.14-O1", False)   'FromJigyoNendo from 2026/04/01
            report.Visible("RateDelLine0.14-U1", False)
            report.Visible("RateDelLine0.14-O2", False)
            report.Visible("RateDelLine0.14-U2", False)
            report.Visible("RateDelLine0.1-O1", True)
            report.Visible("RateDelLine0.1-U1", True)
            report.Visible("RateDelLine0.1-O2", True)
            report.Visible("RateDelLine0.1-U2", True)
        End If

        ReportText(report, "ZeigakuKojoGendogaku", HtsReportCommon.NRSetFormat(beppyoRow.NZeigakuKojoGendogaku, "#,###,###,###,###", 19, True))

        ReportText(report, "TokiHojinzeigaku", HtsReportCommon.NRSetFormat(beppyoRow.NTokiHojinzeigaku, "#,###,###,###,###", 19, True))
        ' Rates 4 and 5 and TokureiKasanRate print only for periods starting up to the cutoff, and
        ' only when nonzero.
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") AndAlso beppyoRow.ZogenShikenKenkyuhiRateOver4 <> 0 Then
            ReportText(report, "ZogenShikenKenkyuhiRateOver4", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.ZogenShikenKenkyuhiRateOver4, 3), "0.000", 7, True))
        End If

        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") AndAlso beppyoRow.ZogenShikenKenkyuhiRateOver5 <> 0 Then
            ReportText(report, "ZogenShikenKenkyuhiRateOver5", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.ZogenShikenKenkyuhiRateOver5, 3), "0.000", 7, True))
        End If

        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") AndAlso beppyoRow.TokureiKasanRate <> 0 Then
            ReportText(report, "TokureiKasanRate", HtsReportCommon.NRSetFormat(Math.RoundDownAfterPoint(beppyoRow.TokureiKasanRate, 3), "0.000", 7, True))
        End If

        ReportText(report, "KenkyuhiTokiZeigakuKijungaku2", HtsReportCommon.NRSetFormat(beppyoRow.KenkyuhiTokiZeigakuKijungaku2, "#,###,###,###,###", 19, True))

        ReportText(report, "SogakuKojoKanogaku", HtsReportCommon.NRSetFormat(beppyoRow.NSogakuKojoKanogaku, "#,###,###,###,###", 19, True))

        ' The four DelLineTsusanHojin lines are shown with no condition.
        report.Visible("DelLineTsusanHojin-O1", True)   ' CORHT690
        report.Visible("DelLineTsusanHojin-U1", True)
        report.Visible("DelLineTsusanHojin-O2", True)
        report.Visible("DelLineTsusanHojin-U2", True)
        ReportText(report, "SogakuChokaKoseigaku", HtsReportCommon.NRSetFormat(beppyoRow.NSogakuChokaKoseigaku, "#,###,###,###,###", 19, True))

        ReportText(report, "SogakuTokiKojoGaku", HtsReportCommon.NRSetFormat(beppyoRow.NSogakuTokiKojoGaku, "#,###,###,###,###", 19, True))
        ' When the shared Etax flag is set, a fixed text goes into the DEN-TEKIYONENDO field;
        ' otherwise that field is not written.
        If ReportCommonInfo.Instance.Etax Then
            ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Forwards to report.Text with the value typed as Object, so strings and formatted numbers
    ''' take one path. Every text field in the private EditDataSet is written through here, while
    ''' marks and lines use report.Visible directly.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
    End Sub

End Class
End Namespace
