' Prints form WORHTD40 on layers A and B, one page for each row of M_HtsWB13x04, with the form
' opened before and closed after each row. EditDataSet maps column numbers 1 to 50 to text, date,
' numeric or money setters, between the SetKomonsakiInfo and SetEtaxTekiyoNendo calls.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Common
Imports Jalnorex.Pap05.Hts.UI2025

Namespace Pap05.Hts.Report2025
Public Class HtsWB13x04Edit
    Inherits EditBase

    Private Const FormID As String = "WORHTD40"
    Private Const Layer As String = "A,B"
    Private Const SourceDataTableName As String = "M_HtsWB13x04"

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
        ' Text goes to 1, 3, 24 and 42, a date to 2, and pattern 0.000 to 23 only. The remaining
        ' 44 numbers are money, so 50 gives No50 as an amount.
        For columnNumber As Integer = 1 To 50
            columnName = String.Format("No{0:D2}", columnNumber)
            If {1, 3, 24, 42}.Contains(columnNumber) Then
                HtsReportCommon.SetTextValue(report, sourceRow, columnName)
            ElseIf {2}.Contains(columnNumber) Then
                HtsReportCommon.SetDateValue(report, sourceRow, columnName)
            ElseIf {23}.Contains(columnNumber) Then
                HtsReportCommon.SetNumericValue(report, sourceRow, columnName, "0.000")
            Else
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, columnName)
            End If
        Next

        HtsReportCommon.SetEtaxTekiyoNendo(report)

    End Sub

End Class
End Namespace
