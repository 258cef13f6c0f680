' Prints form WORHT12x13 on layers A and B, one page for each row of the M_HtsWB12x13 table.
' OutputEdit copies the table and opens and closes the form around each row. For each row,
' EditDataSet calls SetKomonsakiInfo, builds column names from number ranges and section prefixes,
' sends each name to HtsReportCommon's text, date or money setter, and ends with
' SetEtaxTekiyoNendo.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Common
Imports Jalnorex.Pap05.Hts.UI2025

Namespace Pap05.Hts.Report2025
Public Class HtsWB12x13Edit
    Inherits EditBase

    Private Const FormID As String = "WORHT12x13"
    Private Const Layer As String = "A,B"
    Private Const SourceDataTableName As String = "M_HtsWB12x13"

    Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)

        Dim sourceTable As New DataTable
        ' Merging into an empty DataTable copies the rows and the schema. The loop therefore walks
        ' a copy, not the table inside info.Data.
        sourceTable.Merge(info.Data.Tables(SourceDataTableName))

        For Each sourceRow As DataRow In sourceTable.Rows
            report.FormOpen(FormID)

            Try
                ' Unlike HtsWB10x06Edit, layers A,B are set for every print kind.
                report.LayerSet(Layer)

                PositionSetting(report, info)

                EditDataSet(report, sourceRow)
            Finally
                ' Finally closes the form even if editing throws.
                report.FormClose()
            End Try

        Next

        sourceTable.Dispose()
        sourceTable = Nothing

    End Sub

    ''' <summary>
    ''' Only column names are built here; each HtsReportCommon setter is given the row together with
    ''' the name.
    ''' </summary>
    Public Sub EditDataSet(report As EngineBase, sourceRow As DataRow)

        HtsReportCommon.SetKomonsakiInfo(report, UserContext)

        HtsReportCommon.SetTextValue(report, sourceRow, "No01")

        Dim columnName As String

        ' {0:D2} pads to two digits, so 2 becomes No02 and 9 becomes No09. The next loop needs no
        ' padding because 10 to 21 already have two digits.
        For numberIndex As Integer = 2 To 9
            columnName = String.Format("No{0:D2}", numberIndex)
            ' The trailing True is passed only for No02 to No21 and for M1_No22 to M1_No26. Every
            ' other money field uses the call without it.
            HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, columnName, True)
        Next

        For numberIndex As Integer = 10 To 21
            columnName = String.Format("No{0}", numberIndex)
            HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, columnName, True)
        Next

        HtsReportCommon.SetDateValue(report, sourceRow, "M1_From")
        HtsReportCommon.SetDateValue(report, sourceRow, "M1_To")

        For numberIndex As Integer = 22 To 26
            columnName = String.Format("M1_No{0}", numberIndex)
            HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, columnName, True)
        Next

        Dim sectionName As String
        Dim subNumberName As String

        ' Sections M2 to M6 each get a From/To date pair plus six amounts. For example, section 4
        ' writes M4_From, M4_To and M4_No22 through M4_No27, whereas M1 above stops at No26.
        For sectionNo As Integer = 2 To 6
            sectionName = String.Format("M{0}", sectionNo)
            HtsReportCommon.SetDateValue(report, sourceRow, sectionName & "_From")
            HtsReportCommon.SetDateValue(report, sourceRow, sectionName & "_To")
            For numberIndex As Integer = 22 To 27
                subNumberName = String.Format("_No{0}", numberIndex)
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, sectionName & subNumberName)
            Next
        Next

        ' Toki has only No22 and No27 written, not the full 22 to 27 range.
        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, "Toki_No22")
        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, "Toki_No27")

        For numberIndex As Integer = 22 To 27
            subNumberName = String.Format("Kei_No{0}", numberIndex)
            HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, subNumberName)
        Next

        ' The numbers 11, 22 and 33 give the prefixes M11, M22 and M33. Each section gets a text
        ' No28, a date No29 and seven amounts, such as M22_No41.
        For Each sectionNo As Integer In {11, 22, 33}
            sectionName = String.Format("M{0}", sectionNo)
            HtsReportCommon.SetTextValue(report, sourceRow, sectionName & "_No28")
            HtsReportCommon.SetDateValue(report, sourceRow, sectionName & "_No29")
            For Each numberIndex As Integer In {30, 31, 32, 33, 39, 41, 42}
                subNumberName = String.Format("_No{0}", numberIndex)
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, sectionName & subNumberName)
            Next
        Next

        ' Kei_No30 to Kei_No40 are eleven amounts. Kei_No42 follows on its own, and no Kei_No41 is
        ' written.
        For numberIndex As Integer = 30 To 40
            subNumberName = String.Format("Kei_No{0}", numberIndex)
            HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, subNumberName)
        Next

        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, "Kei_No42")

        HtsReportCommon.SetEtaxTekiyoNendo(report)

    End Sub

End Class
End Namespace
