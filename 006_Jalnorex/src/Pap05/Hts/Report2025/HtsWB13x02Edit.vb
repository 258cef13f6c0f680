' Prints form WORHTD20 on layers A and B, one page for each row of M_HtsWB13x02, with the form
' opened before and closed after each row. EditDataSet maps column numbers 1 to 35 to a setter,
' and number 1 alone expands into a date pair.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Common
Imports Jalnorex.Pap05.Hts.UI2025

Namespace Pap05.Hts.Report2025
Public Class HtsWB13x02Edit
    Inherits EditBase

    Private Const FormID As String = "WORHTD20"
    Private Const Layer As String = "A,B"
    Private Const SourceDataTableName As String = "M_HtsWB13x02"

    Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)

        Dim sourceTable As New DataTable
        sourceTable.Merge(info.Data.Tables(SourceDataTableName))

        For Each sourceRow As DataRow In sourceTable.Rows
            report.FormOpen(FormID)

            Try
                report.LayerSet(Layer)

                PositionSetting(report, info)

                EditDataSet(report, sourceRow)
            Finally
                ' Finally closes each page's form even when editing throws.
                report.FormClose()
            End Try

        Next

        sourceTable.Dispose()
        sourceTable = Nothing

    End Sub

    Public Sub EditDataSet(report As EngineBase, sourceRow As DataRow)

        HtsReportCommon.SetKomonsakiInfo(report, UserContext)

        Dim columnName As String
        ' Number 1 writes No01_From and No01_To and never a plain No01. Number 2 is text, and 17
        ' and 24 use pattern ##0.000. Every other number, such as 20 giving No20, goes to the
        ' money setter.
        For columnNumber As Integer = 1 To 35
            columnName = String.Format("No{0:D2}", columnNumber)
            If {1}.Contains(columnNumber) Then
                HtsReportCommon.SetDateValue(report, sourceRow, columnName & "_From")
                HtsReportCommon.SetDateValue(report, sourceRow, columnName & "_To")
            ElseIf {2}.Contains(columnNumber) Then
                HtsReportCommon.SetTextValue(report, sourceRow, columnName)
            ElseIf {17, 24}.Contains(columnNumber) Then
                HtsReportCommon.SetNumericValue(report, sourceRow, columnName, "##0.000")
            Else
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, columnName)
            End If
        Next

        HtsReportCommon.SetEtaxTekiyoNendo(report)

    End Sub

End Class
End Namespace
