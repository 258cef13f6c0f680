' Prints form WORHTD30 on layers A and B, one page for each row of M_HtsWB13x03, opening and
' closing the form around each row. EditDataSet writes column numbers 1 to 26 as text, dates or
' money amounts, between the SetKomonsakiInfo and SetEtaxTekiyoNendo calls.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Common
Imports Jalnorex.Pap05.Hts.UI2025

Namespace Pap05.Hts.Report2025
Public Class HtsWB13x03Edit
    Inherits EditBase

    Private Const FormID As String = "WORHTD30"
    Private Const Layer As String = "A,B"
    Private Const SourceDataTableName As String = "M_HtsWB13x03"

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
                report.FormClose()
            End Try

        Next

        ' Disposing the merged copy leaves the table in info.Data untouched.
        sourceTable.Dispose()
        sourceTable = Nothing

    End Sub

    Public Sub EditDataSet(report As EngineBase, sourceRow As DataRow)

        HtsReportCommon.SetKomonsakiInfo(report, UserContext)

        Dim columnName As String
        ' Numbers 1 and 2 are text, 3 to 5 are dates, and 6 to 26 are all money. For example, 7
        ' becomes No07 through the D2 padding.
        For columnNumber As Integer = 1 To 26
            columnName = String.Format("No{0:D2}", columnNumber)
            If {1, 2}.Contains(columnNumber) Then
                HtsReportCommon.SetTextValue(report, sourceRow, columnName)
            ElseIf {3, 4, 5}.Contains(columnNumber) Then
                HtsReportCommon.SetDateValue(report, sourceRow, columnName)
            Else
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, columnName)
            End If
        Next

        HtsReportCommon.SetEtaxTekiyoNendo(report)

    End Sub

End Class
End Namespace
