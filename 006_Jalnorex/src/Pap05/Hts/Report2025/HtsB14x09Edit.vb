' Fills the CORHTE90 report form from one record of the M_HtsB14x09 table together with the
' current client's fiscal-year and name details. OutputEdit opens the form and chooses layers by
' print type. It then runs PositionSetting and the public EditDataSet. EditDataSet copies three
' tables out of the passed dataset into typed datasets, gives any empty one a placeholder row, and
' hands them to the private overload that writes each field. Every field goes through ReportText,
' which writes the same value to the named object and to its "-S" twin. The form is closed in the
' Finally block whether or not editing throws.
Option Strict On
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    '''<summary>
    '''HtsB14x09Edit
    '''</summary>
    <ClassVersionAttribute("11.4.2")>
    Public Class HtsB14x09Edit
        Inherits EditBase

#Region " 定数 "

        Private Const ClassName As String = "HtsB14x09Edit"

#End Region

#Region " Public Sub "
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            Const ChohyoName As String = "CORHTE90"

            Report.FormOpen(ChohyoName, False)

            Try

                ' Only GaiyoSho switches on layers "A,B"; ShisanSho and any other print type leave
                ' the form's layers as opened.
                Select Case ReportCommonInfo.Instance.PrintSyurui

                    Case PrintSyurui.ShisanSho

                    Case PrintSyurui.GaiyoSho
                        Report.LayerSet("A,B")

                End Select

                ' Runs after the layer choice and before any field is written, so positioning
                ' applies to the layers selected above.
                PositionSetting(Report, info)

                '帳票項目の入力
                EditDataSet(Report, info)

            Finally

                'Reportテンポラリファイルのクリーン
                Report.FormClose()

            End Try
        End Sub

        ''' <summary>
        ''' Makes sure each typed table holds at least one row, because the private overload reads
        ''' row 0 of M_HtsB14x09 and would fail on an empty table. Each named table must exist in
        ''' info.Data: Tables(name) returns Nothing for an unknown name, and DataSet.Merge rejects
        ''' Nothing.
        ''' </summary>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim choboData As HtsB14x09Data
            Dim basicInfoData As HtsBasicInfoData
            Dim komonsakiData As New CmmKomonsakiInfoData '顧問先基本情報作成
            basicInfoData = New HtsBasicInfoData 'HTS基本情報作成
            choboData = New HtsB14x09Data 'HTS調書情報作成

            komonsakiData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            basicInfoData.Merge(info.Data.Tables("M_HtsBasicInfo"))
            choboData.Merge(info.Data.Tables("M_HtsB14x09"))

            ' A placeholder row carries only the office and internal IDs from UserContext; every
            ' other column stays unset, so the report prints with empty amounts and blank dates.
            If 0 = komonsakiData.M_CmmKomonsakiInfo.Count Then

                Dim r As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()

                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                komonsakiData.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(r)

            End If

            If 0 = basicInfoData.M_HtsBasicInfo.Count Then

                Dim r As HtsBasicInfoData.M_HtsBasicInfoRow = basicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                basicInfoData.M_HtsBasicInfo.AddM_HtsBasicInfoRow(r)

            End If

            If 0 = choboData.M_HtsB14x09.Count Then

                Dim r As HtsB14x09Data.M_HtsB14x09Row = choboData.M_HtsB14x09.NewM_HtsB14x09Row
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                choboData.M_HtsB14x09.AddM_HtsB14x09Row(r)

            End If

            ' The overload writes straight into the open form, so this call has to happen while
            ' OutputEdit still holds it between FormOpen and FormClose.
            EditDataSet(report, komonsakiData, basicInfoData, choboData)

            ' The typed datasets are disposed only after the overload returns, once their values
            ' have been copied into the form.
            komonsakiData.Dispose()
            basicInfoData.Dispose()
            choboData.Dispose()

        End Sub

        ''' <summary>
        ''' Writes the header fields first, then the amounts and dates of the first M_HtsB14x09 row.
        ''' </summary>
        Private Sub EditDataSet(ByVal report As EngineBase, ByVal komonsaki As CmmKomonsakiInfoData, ByVal htsBasic As HtsBasicInfoData, ByVal chohyoData As HtsB14x09Data)


            ' Header values come from UserContext.Komonsaki rather than from the merged client
            ' dataset.
            ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo))
            ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo))
            ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

            ' Only row 0 is printed; any further rows merged from info.Data are ignored.
            With chohyoData.M_HtsB14x09(0)

                ' A null date falls back to the blank pattern from CreateNDateString, so the date
                ' slot still shows its separators instead of being empty.
                If .NIkoDate1 IsNot DBNull.Value Then
                    ReportText(report, "IkoDate1", HtsReportCommon.CreateDateString(.IkoDate1))
                Else
                    ReportText(report, "IkoDate1", CreateNDateString())
                End If
                ReportText(report, "ShisanChoboKagaku1", HtsReportCommon.NRSetFormat(.NShisanChoboKagaku1))
                ReportText(report, "FusaiChoboKagaku1", HtsReportCommon.NRSetFormat(.NFusaiChoboKagaku1))
                ReportText(report, "RiekiTsumitateGaku1", HtsReportCommon.NRSetFormat(.NRiekiTsumitateGaku1))
                ReportText(report, "BokaShisanGaku1", HtsReportCommon.NRSetFormat(.NBokaShisanGaku1))
                ReportText(report, "ShutokuZaisanZanGaku1", HtsReportCommon.NRSetFormat(.NShutokuZaisanZanGaku1))
                ' The two cumulative amounts pass an explicit thousands-grouping mask instead of
                ' NRSetFormat's default format.
                ReportText(report, "RuisekiEkikinSanyuGau1", HtsReportCommon.NRSetFormat(.NRuisekiEkikinSannyuGau1, "#,###,###,###,###"))
                ReportText(report, "RuisekiSonkinSanyuGau1", HtsReportCommon.NRSetFormat(.NRuisekiSonkinSannyuGau1, "#,###,###,###,###"))

                If .NIkoDate2 IsNot DBNull.Value Then
                    ReportText(report, "IkoDate2", HtsReportCommon.CreateDateString(.IkoDate2))
                Else
                    ReportText(report, "IkoDate2", CreateNDateString())
                End If
                ReportText(report, "ShisanChoboKagaku2", HtsReportCommon.NRSetFormat(.NShisanChoboKagaku2))
                ReportText(report, "FusaiChoboKagaku2", HtsReportCommon.NRSetFormat(.NFusaiChoboKagaku2))
                ReportText(report, "RiekiTsumitateGaku2", HtsReportCommon.NRSetFormat(.NRiekiTsumitateGaku2))
                ReportText(report, "BokaShisanGaku2", HtsReportCommon.NRSetFormat(.NBokaShisanGaku2))
                ReportText(report, "ShutokuZaisanZanGaku2", HtsReportCommon.NRSetFormat(.NShutokuZaisanZanGaku2))
                ReportText(report, "ShushiChokaGaku", HtsReportCommon.NRSetFormat(.NShushiChokaGaku))
                ReportText(report, "JikaHyokasonGaku", HtsReportCommon.NRSetFormat(.NJikaHyokasonGaku))
                ReportText(report, "JikaHyokaekiGaku", HtsReportCommon.NRSetFormat(.NJikaHyokaekiGaku))
                ReportText(report, "Zaisanzangaku", HtsReportCommon.NRSetFormat(.NZaisanzangaku))
                ReportText(report, "BokaJunshisanGaku", HtsReportCommon.NRSetFormat(.NBokaJunshisanGaku))

                ' The form object spelled "Tyosei" is fed from the column spelled "Chosei"; the
                ' names differ but refer to the same value.
                ReportText(report, "ToshoTyoseiZaisanzangaku", HtsReportCommon.NRSetFormat(.NToshoChoseiZaisanzangaku))
                ReportText(report, "RuisekiEkikinSanyuGau2", HtsReportCommon.NRSetFormat(.NRuisekiEkikinSanyuGau2, "#,###,###,###,###"))
                ReportText(report, "RuisekiSonkinSanyuGau2", HtsReportCommon.NRSetFormat(.NRuisekiSonkinSanyuGau2, "#,###,###,###,###"))

                ' When the flag is False, ToshoZaisanzangaku reuses NToshoChoseiZaisanzangaku, so
                ' it prints the same amount as ToshoTyoseiZaisanzangaku above.
                If .ToshoZaisanzangakuKbn = True Then
                    ReportText(report, "ToshoZaisanzangaku", HtsReportCommon.NRSetFormat(.NToshoZaisanzangaku))
                Else

                    ReportText(report, "ToshoZaisanzangaku", HtsReportCommon.NRSetFormat(.NToshoChoseiZaisanzangaku))
                End If

                ReportText(report, "TokiShishutsuGaku", HtsReportCommon.NRSetFormat(.NTokiShishutsuGaku))
                ReportText(report, "SonkiFusannyuGaku", HtsReportCommon.NRSetFormat(.NSonkiFusannyuGaku))
                ReportText(report, "TokiYoninGaku", HtsReportCommon.NRSetFormat(.NTokiYoninGaku))
                ReportText(report, "TokiMokutekiShishutsuGaku", HtsReportCommon.NRSetFormat(.NTokiMokutekiShishutsuGaku))
                ReportText(report, "TokiJisshiJigyoShunyuGaku", HtsReportCommon.NRSetFormat(.NTokiJisshiJigyoShunyuGaku))
                ReportText(report, "EkikiFusannyuGaku", HtsReportCommon.NRSetFormat(.NEkikiFusannyuGaku))
                ReportText(report, "TokiKasanGaku", HtsReportCommon.NRSetFormat(.NTokiKasanGaku))
                ReportText(report, "JisshiJigyoShunyuGaku", HtsReportCommon.NRSetFormat(.NJisshiJigyoShunyuGaku))
                ' The form object "Sashiki" receives the column NSashihiki; both names are used as
                ' they stand.
                ReportText(report, "Sashiki", HtsReportCommon.NRSetFormat(.NSashihiki))
                ReportText(report, "TokiSonkiFusannyuGaku", HtsReportCommon.NRSetFormat(.NTokiSonkinFusannyuGaku))
                ReportText(report, "TokiEkikinFusannyuGaku", HtsReportCommon.NRSetFormat(.NTokiEkikinFusannyuGaku))
                ReportText(report, "KimatsuZaisanzangaku", HtsReportCommon.NRSetFormat(.NKimatsuZaisanzangaku))

                ' The third block of dates and amounts is written only when the client's
                ' fiscal-year end is on or after this date literal. For earlier years these
                ' objects are never set and keep whatever the form holds.
                If UserContext.Komonsaki.ToJigyoNendo >= #9/1/2016# Then
                    If .NIkoDate3 IsNot DBNull.Value Then
                        ' Unlike IkoDate1 and IkoDate2, this passes the N-prefixed value and a
                        ' second argument of True to CreateDateString.
                        ReportText(report, "IkoDate3", HtsReportCommon.CreateDateString(.NIkoDate3, True))
                    Else
                        ReportText(report, "IkoDate3", CreateNDateString())
                    End If
                    ReportText(report, "ShisanChoboKagaku3", HtsReportCommon.NRSetFormat(.NShisanChoboKagaku3))
                    ReportText(report, "FusaiChoboKagaku3", HtsReportCommon.NRSetFormat(.NFusaiChoboKagaku3))
                    ReportText(report, "RiekiTsumitateGaku3", HtsReportCommon.NRSetFormat(.NRiekiTsumitateGaku3))
                    ReportText(report, "BokaShisanGaku3", HtsReportCommon.NRSetFormat(.NBokaShisanGaku3))
                    ReportText(report, "MisaiCalcShutokuGaku", HtsReportCommon.NRSetFormat(.NMisaiCalcShutokuGaku))
                    ReportText(report, "MisaiCalcBokaShisanGaku", HtsReportCommon.NRSetFormat(.NMisaiCalcBokaShisanGaku))
                    ReportText(report, "MisaiCalcShutokuMisaiGaku", HtsReportCommon.NRSetFormat(.NMisaiCalcShutokuMisaiGaku))
                    ReportText(report, "RuisekiEkikinSanyuGaku3", HtsReportCommon.NRSetFormat(.NRuisekiEkikinSanyuGaku3))
                    ReportText(report, "RuisekiSonkinSanyuGaku3", HtsReportCommon.NRSetFormat(.NRuisekiSonkinSanyuGaku3))

                    ' Both ends of this period are checked for null separately, so one end can
                    ' print a date while the other prints the blank pattern.
                    If .NGyoyoMisaiCalcJisshiDateFrom IsNot DBNull.Value Then
                        ReportText(report, "GyoyoMisaiCalcJisshiDateFrom", HtsReportCommon.CreateDateString(.NGyoyoMisaiCalcJisshiDateFrom, True))
                    Else
                        ReportText(report, "GyoyoMisaiCalcJisshiDateFrom", CreateNDateString())
                    End If
                    If .NGyoyoMisaiCalcJisshiDateTo IsNot DBNull.Value Then
                        ReportText(report, "GyoyoMisaiCalcJisshiDateTo", HtsReportCommon.CreateDateString(.NGyoyoMisaiCalcJisshiDateTo, True))
                    Else
                        ReportText(report, "GyoyoMisaiCalcJisshiDateTo", CreateNDateString())
                    End If
                    ReportText(report, "GyoyoMisaiCalcShisanMisaiGaku", HtsReportCommon.NRSetFormat(.NGyoyoMisaiCalcShisanMisaiGaku))
                    ReportText(report, "GyoyoMisaiCalcTokiShisanShutokuGaku", HtsReportCommon.NRSetFormat(.NGyoyoMisaiCalcTokiShisanShutokuGaku))
                    ReportText(report, "GyoyoMisaiCalcTokiEkikinSannyuGaku", HtsReportCommon.NRSetFormat(.NGyoyoMisaiCalcTokiEkikinSannyuGaku))
                    ReportText(report, "GyoyoMisaiCalcKimatsuShutokuGaku", HtsReportCommon.NRSetFormat(.NGyoyoMisaiCalcKimatsuShutokuGaku))

                End If
            End With

            'Etax対応 元号変更対応 2019/02/19
            If ReportCommonInfo.Instance.Etax Then
                ' Set with report.Text directly rather than ReportText, so no "-S" twin is
                ' written. The value is a fixed literal that does not depend on the row or the
                ' client's fiscal year.
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If
            'Etax対応 元号変更対応 2019/02/19
        End Sub

        ''' <summary>
        ''' Returns a constant blank date pattern (a full-width space followed by dot separators)
        ''' used wherever a date column is null.
        ''' </summary>
        Private Function CreateNDateString() As String

            Return "　  .  ."

        End Function

        ''' <summary>
        ''' Each value is written twice, for example to "IkoDate1" and "IkoDate1-S", so every object
        ''' this class fills needs an "-S" counterpart on the form. The one exception is
        ''' DEN-TEKIYONENDO, which is written without one.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)

            report.Text(objname, value)
            report.Text(objname & "-S", value)

        End Sub
#End Region

    End Class
End Namespace
