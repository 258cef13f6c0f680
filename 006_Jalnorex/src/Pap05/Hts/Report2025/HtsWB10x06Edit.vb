' Prints one page of form WORHT10x06 for each row of the M_HtsWB10x06 table carried in the output
' info. OutputEdit copies that table into a HtsWB10x06Data set. For each row index it opens the
' form, picks layers from the current print kind, applies the base-class positioning and hands the
' index to EditDataSet, then closes the form. EditDataSet writes the FromJigyoNendo, ToJigyoNendo
' and Name fields from UserContext.Komonsaki, then the row's fields as plain text, dates or
' formatted amounts, and ends with SetEtaxTekiyoNendo.
Imports Jalnorex.Pap05.Framework.Common.Utility
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Common
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Report2025
Public Class HtsWB10x06Edit
    Inherits EditBase

    ''' <summary>
    ''' Form passed to FormOpen for every page this class prints.
    ''' </summary>
    Private Const FormID As String = "WORHT10x06"

    ''' <summary>
    ''' Each row gets its own FormOpen/FormClose pair, so a table of three rows produces three form
    ''' passes. An empty table opens no form and prints nothing.
    ''' </summary>
    Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)

        ' Merging copies the named table from the incoming data into the typed set, so EditDataSet
        ' can read each row through the typed M_HtsWB10x06Row.
        Dim printData As New HtsWB10x06Data
        printData.Merge(info.Data.Tables("M_HtsWB10x06"))

        Dim index As Integer
        ' Index runs from 0 to Count - 1. With Count 0 the upper bound is -1, so the body never
        ' runs.
        For index = 0 To printData.M_HtsWB10x06.Count - 1
            ' FormOpen sits outside the Try, so the Finally block only runs for a form that was
            ' actually opened.
            report.FormOpen(FormID)

            Try
                ' 帳票出力時に指定された用紙が、フォームの設計と一致しない場合、
                ' フォームを変更するか、もしくはLayerSet関数によるレイヤー指定を追加してください。
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.NrTemplate

                    Case PrintSyurui.JMA
                        report.LayerSet("A,B")

                End Select

                ' Layer selection and positioning both happen before EditDataSet writes any field
                ' on the page.
                PositionSetting(report, info)

                EditDataSet(report, printData, index)
            Finally
                ' Finally closes the form even when layering, positioning or field editing throws.
                ' The exception still propagates and ends the loop.
                report.FormClose()
            End Try
        Next
        ' The local typed copy is released once every page has been written.
        printData.Dispose()
    End Sub

    ''' <summary>
    ''' Writes one page: the header fields first, then the fields of the row at pageIndex.
    ''' OutputEdit only passes indexes from 0 to Count - 1.
    ''' </summary>
    Public Sub EditDataSet(report As EngineBase, printData As HtsWB10x06Data, pageIndex As Integer)


        ' The From/To fields call CreateDateString with a second argument of True, while the row
        ' dates below use the single-argument call.
        report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True))
        report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True))
        report.Text("KomonsakiName", UserContext.Komonsaki.Name)

        Dim row As HtsWB10x06Data.M_HtsWB10x06Row = printData.M_HtsWB10x06(pageIndex)

        ' No01, No04 and No23 go to Text unformatted, while No02, No03 and the No24 pair go
        ' through CreateDateString.
        report.Text("No01", row.NNo01)
        report.Text("No02", HtsReportCommon.CreateDateString(row.NNo02))
        report.Text("No03", HtsReportCommon.CreateDateString(row.NNo03))
        report.Text("No04", row.NNo04)
        ' Amounts No05 to No22 and No25 to No52 (46 calls) all pass the same format string and the
        ' same third argument 19. Changing how amounts are written means editing every one of
        ' those calls.
        report.Text("No05", HtsReportCommon.NRSetFormat(row.NNo05, "#,###,###,###,##0", 19))
        report.Text("No06", HtsReportCommon.NRSetFormat(row.NNo06, "#,###,###,###,##0", 19))
        report.Text("No07", HtsReportCommon.NRSetFormat(row.NNo07, "#,###,###,###,##0", 19))
        report.Text("No08", HtsReportCommon.NRSetFormat(row.NNo08, "#,###,###,###,##0", 19))
        report.Text("No09", HtsReportCommon.NRSetFormat(row.NNo09, "#,###,###,###,##0", 19))
        report.Text("No10", HtsReportCommon.NRSetFormat(row.NNo10, "#,###,###,###,##0", 19))
        report.Text("No11", HtsReportCommon.NRSetFormat(row.NNo11, "#,###,###,###,##0", 19))
        report.Text("No12", HtsReportCommon.NRSetFormat(row.NNo12, "#,###,###,###,##0", 19))
        report.Text("No13", HtsReportCommon.NRSetFormat(row.NNo13, "#,###,###,###,##0", 19))
        report.Text("No14", HtsReportCommon.NRSetFormat(row.NNo14, "#,###,###,###,##0", 19))
        report.Text("No15", HtsReportCommon.NRSetFormat(row.NNo15, "#,###,###,###,##0", 19))
        report.Text("No16", HtsReportCommon.NRSetFormat(row.NNo16, "#,###,###,###,##0", 19))
        report.Text("No17", HtsReportCommon.NRSetFormat(row.NNo17, "#,###,###,###,##0", 19))
        report.Text("No18", HtsReportCommon.NRSetFormat(row.NNo18, "#,###,###,###,##0", 19))
        report.Text("No19", HtsReportCommon.NRSetFormat(row.NNo19, "#,###,###,###,##0", 19))
        report.Text("No20", HtsReportCommon.NRSetFormat(row.NNo20, "#,###,###,###,##0", 19))
        report.Text("No21", HtsReportCommon.NRSetFormat(row.NNo21, "#,###,###,###,##0", 19))
        report.Text("No22", HtsReportCommon.NRSetFormat(row.NNo22, "#,###,###,###,##0", 19))
        report.Text("No23", row.NNo23)
        ' No24 is split into separate Over and Under fields, each written as a date.
        report.Text("No24_Over", HtsReportCommon.CreateDateString(row.NNo24_Over))
        report.Text("No24_Under", HtsReportCommon.CreateDateString(row.NNo24_Under))
        report.Text("No25", HtsReportCommon.NRSetFormat(row.NNo25, "#,###,###,###,##0", 19))
        report.Text("No26", HtsReportCommon.NRSetFormat(row.NNo26, "#,###,###,###,##0", 19))
        report.Text("No27", HtsReportCommon.NRSetFormat(row.NNo27, "#,###,###,###,##0", 19))
        report.Text("No28", HtsReportCommon.NRSetFormat(row.NNo28, "#,###,###,###,##0", 19))
        report.Text("No29", HtsReportCommon.NRSetFormat(row.NNo29, "#,###,###,###,##0", 19))
        report.Text("No30", HtsReportCommon.NRSetFormat(row.NNo30, "#,###,###,###,##0", 19))
        report.Text("No31", HtsReportCommon.NRSetFormat(row.NNo31, "#,###,###,###,##0", 19))
        report.Text("No32", HtsReportCommon.NRSetFormat(row.NNo32, "#,###,###,###,##0", 19))
        report.Text("No33", HtsReportCommon.NRSetFormat(row.NNo33, "#,###,###,###,##0", 19))
        report.Text("No34", HtsReportCommon.NRSetFormat(row.NNo34, "#,###,###,###,##0", 19))
        report.Text("No35", HtsReportCommon.NRSetFormat(row.NNo35, "#,###,###,###,##0", 19))
        report.Text("No36", HtsReportCommon.NRSetFormat(row.NNo36, "#,###,###,###,##0", 19))
        report.Text("No37", HtsReportCommon.NRSetFormat(row.NNo37, "#,###,###,###,##0", 19))
        report.Text("No38", HtsReportCommon.NRSetFormat(row.NNo38, "#,###,###,###,##0", 19))
        report.Text("No39", HtsReportCommon.NRSetFormat(row.NNo39, "#,###,###,###,##0", 19))
        report.Text("No40", HtsReportCommon.NRSetFormat(row.NNo40, "#,###,###,###,##0", 19))
        report.Text("No41", HtsReportCommon.NRSetFormat(row.NNo41, "#,###,###,###,##0", 19))
        report.Text("No42", HtsReportCommon.NRSetFormat(row.NNo42, "#,###,###,###,##0", 19))
        report.Text("No43", HtsReportCommon.NRSetFormat(row.NNo43, "#,###,###,###,##0", 19))
        report.Text("No44", HtsReportCommon.NRSetFormat(row.NNo44, "#,###,###,###,##0", 19))
        report.Text("No45", HtsReportCommon.NRSetFormat(row.NNo45, "#,###,###,###,##0", 19))
        report.Text("No46", HtsReportCommon.NRSetFormat(row.NNo46, "#,###,###,###,##0", 19))
        report.Text("No47", HtsReportCommon.NRSetFormat(row.NNo47, "#,###,###,###,##0", 19))
        report.Text("No48", HtsReportCommon.NRSetFormat(row.NNo48, "#,###,###,###,##0", 19))
        report.Text("No49", HtsReportCommon.NRSetFormat(row.NNo49, "#,###,###,###,##0", 19))
        report.Text("No50", HtsReportCommon.NRSetFormat(row.NNo50, "#,###,###,###,##0", 19))
        report.Text("No51", HtsReportCommon.NRSetFormat(row.NNo51, "#,###,###,###,##0", 19))
        report.Text("No52", HtsReportCommon.NRSetFormat(row.NNo52, "#,###,###,###,##0", 19))

        ' Clearing the local reference leaves the row inside printData untouched.
        row = Nothing

        ' SetEtaxTekiyoNendo runs last, after every row field is on the page.
        HtsReportCommon.SetEtaxTekiyoNendo(report)

    End Sub

End Class
End Namespace
