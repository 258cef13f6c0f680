' Prints form WORHTD10 on layers A and B, one page for each row of M_HtsWB13x01, using the same
' open, layer, position, edit and close cycle per row. EditDataSet walks column numbers 1 to 49
' and picks a text, date, numeric or money setter for each from small number lists.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Common
Imports Jalnorex.Pap05.Hts.UI2025

Namespace Pap05.Hts.Report2025
Public Class HtsWB13x01Edit
    Inherits EditBase

    Private Const FormID As String = "WORHTD10"
    Private Const Layer As String = "A,B"
    Private Const SourceDataTableName As String = "M_HtsWB13x01"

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
        ' Each number is checked against the lists in order and the first match wins; no number
        ' appears in two lists. For example, 10 becomes No10 with pattern ##0.000, 32 becomes No32
        ' with 0.000, and 5 falls through to the money setter.
        For columnNumber As Integer = 1 To 49
            columnName = String.Format("No{0:D2}", columnNumber)
            If {1, 2, 27, 39}.Contains(columnNumber) Then
                HtsReportCommon.SetTextValue(report, sourceRow, columnName)
            ElseIf {3}.Contains(columnNumber) Then
                HtsReportCommon.SetDateValue(report, sourceRow, columnName)
            ElseIf {32, 44}.Contains(columnNumber) Then ' 1ケタ小数点3桁を設定
                HtsReportCommon.SetNumericValue(report, sourceRow, columnName, "0.000")
            ElseIf {10}.Contains(columnNumber) Then
                HtsReportCommon.SetNumericValue(report, sourceRow, columnName, "##0.000")
            Else
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, columnName)
            End If
        Next

        HtsReportCommon.SetEtaxTekiyoNendo(report)

    End Sub


End Class
End Namespace
