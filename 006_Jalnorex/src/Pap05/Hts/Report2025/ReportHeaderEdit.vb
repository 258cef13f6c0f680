' Fills report form HTCK2500 with header data for the current client, then hands the C06x02x05 and
' B07x01 data to a shared HtsC06x02x05Edit helper. OutputEdit sets the order of work: open the
' form, pick layers for reduced printing, position, write data, and close the form in Finally.
' EditDataSet copies tables out of info.Data into typed datasets and adds a placeholder row to
' each empty header or detail table. Most header fields go through ReportText, which writes each
' value twice.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
<ClassVersionAttribute("1.6.1")>
Public Class HtsC20x02x05Edit
    Inherits EditBase

    ''' <summary>
    ''' Helper that EditDataSet relies on for the layer check and for filling the C06x02x05 and
    ''' B07x01 fields; OutputEdit's Finally sets it to Nothing.
    ''' </summary>
    Private C06x02x05Edit As New HtsC06x02x05Edit

    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Dim c06x02x05meisaiData As New HtsC06x02x05MeisaiData
        c06x02x05meisaiData.Merge(info.Data.Tables("M_HtsC06x02x05Meisai"))
        ' Counted before EditDataSet adds any placeholder row, so an empty detail table passes 0
        ' even though one blank row is then printed.
        Dim meisaiCount As Integer = c06x02x05meisaiData.M_HtsC06x02x05Meisai.Count
        Try
            Report.FormOpen("HTCK2500", False)
            ' Layers change only for reduced printing: "B,C" when the helper's check is true,
            ' otherwise "A,C". Sousa and any other value keep the form's own layers.
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.Sousa
                Case PrintSyurui.Syukusho
                    If C06x02x05Edit.IsShukushoLayer(info.Data) Then
                        Report.LayerSet("B,C")
                    Else
                        Report.LayerSet("A,C")
                    End If
            End Select
            PositionSetting(Report, info)
            EditDataSet(Report, info, meisaiCount)
        Finally
            Report.FormClose()
            c06x02x05meisaiData.Dispose()
            C06x02x05Edit = Nothing
        End Try
    End Sub

    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal MeisaiCount As Integer)
        Dim c06x02x05Data As New HtsC06x02x05Data
        Dim c06x02x05meisaiData As New HtsC06x02x05MeisaiData
        Dim b07x01MeisaiData As New HtsB07x01MeisaiData


        c06x02x05Data.Merge(info.Data.Tables("M_HtsC06x02x05"))
        c06x02x05meisaiData.Merge(info.Data.Tables("M_HtsC06x02x05Meisai"))
        b07x01MeisaiData.Merge(info.Data.Tables("M_HtsB07x01Meisai"))

        ' An empty header table gets one row holding only the office and client IDs, so the helper
        ' always receives a row to print.
        If c06x02x05Data.M_HtsC06x02x05.Count = 0 Then
            Dim _row = c06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row()
            _row.JimushoID = UserContext.JimushoID
            _row.NaibuID = UserContext.Komonsaki.NaibuID
            c06x02x05Data.M_HtsC06x02x05.AddM_HtsC06x02x05Row(_row)
        End If

        ' The same for the detail table, with MeisaiID 0 marking the single placeholder row.
        If c06x02x05meisaiData.M_HtsC06x02x05Meisai.Count = 0 Then
            Dim _row = c06x02x05meisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow()
            _row.JimushoID = UserContext.JimushoID
            _row.NaibuID = UserContext.Komonsaki.NaibuID
            _row.MeisaiID = 0
            c06x02x05meisaiData.M_HtsC06x02x05Meisai.AddM_HtsC06x02x05MeisaiRow(_row)
        End If

        ' Header-only fields are written first, then the helper fills the shared C06x02x05 and
        ' B07x01 fields.
        EditDataSetC20x02x05Unique(Report, info)
        C06x02x05Edit.EditDataSetc06x02x05(Report, c06x02x05Data)
        C06x02x05Edit.EditDataSetc06x02x05Meisai(Report, c06x02x05meisaiData, MeisaiCount)
        C06x02x05Edit.EditDataSetB07x01Meisai(Report, b07x01MeisaiData)

        c06x02x05Data.Dispose()
        c06x02x05meisaiData.Dispose()
        b07x01MeisaiData.Dispose()
    End Sub

    Friend Sub EditDataSetC20x02x05Unique(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Each fiscal-period date is split into era, year, month and day parts by the format codes
        ' "g", "y", "m" and "d".
        ReportText(report, "JigyoFromGengo", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
        ReportText(report, "JigyoFromYear", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
        ReportText(report, "JigyoFromMonth", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
        ReportText(report, "JigyoFromDay", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
        ReportText(report, "JigyoToGengo", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
        ReportText(report, "JigyoToYear", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
        ReportText(report, "JigyoToMonth", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
        ReportText(report, "JigyoToDay", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
        ' Sets the purpose label from the report type; any other type leaves InsatsuYoto unset.
        Select Case info.ReportSyurui
            Case ReportSyurui.Teisyutsuyo
                ReportText(report, "InsatsuYoto", "提出用")
            Case ReportSyurui.TeisyutsuyoUtsushi
                ReportText(report, "InsatsuYoto", "提出用写")
            Case ReportSyurui.JimushoHikaeyo
                ReportText(report, "InsatsuYoto", "事務所控用")
            Case ReportSyurui.Hikaeyo
                ReportText(report, "InsatsuYoto", "控用")
        End Select

        ReportText(report, "HojinName", UserContext.Komonsaki.Name)

        ' For e-Tax output, the start and end dates are also written as one year-month-day digit
        ' string per date. These are written with report.Text directly, so they get no "-S" copy.
        If ReportCommonInfo.Instance.Etax = True Then
            report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

        End If
    End Sub

    ''' <summary>
    ''' Writes the same value to the named object and to its "-S" counterpart, so both copies on the
    ''' form always match.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
        report.Text(objname & "-S", value)
    End Sub

End Class
End Namespace
