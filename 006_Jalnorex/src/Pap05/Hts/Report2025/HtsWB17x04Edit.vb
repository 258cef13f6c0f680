' Renders one form page per source row. OutputEdit copies the table from the output info and, for
' each row, opens the form, sets layers and position, and calls EditDataSet. EditDataSet writes a
' single text field and then items 1–32 for groups M1–M3. Each item number maps to a fixed set of
' suffixed fields and formats, and item 32 sets visibility instead of text. Pages are opened and
' closed strictly in pairs, one row at a time.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
    Public Class HtsWB17x04Edit
        Inherits EditBase

#Region "Constant Definition"

        ''' <summary>
        ''' Form ID passed to FormOpen for each row.
        ''' </summary>
        Private Const FormID As String = "WORHTH40"

        ''' <summary>
        ''' Layers applied to each newly opened page.
        ''' </summary>
        Private Const Layer As String = "A,B"

        ''' <summary>
        ''' Key used to look up the source table in info.Data.
        ''' </summary>
        Private Const SourceDataTableName As String = "M_HtsWB17x04"

#End Region

#Region "Output Edit"

        ''' <summary>
        ''' Output Edit
        ''' </summary>
        ''' <param name="report">Engine</param>
        ''' <param name="info">出力情報</param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' Source Data Table
            Dim sourceTable As New DataTable
            ' Rows are copied into a local table that the loop reads and that is disposed at the
            ' end.
            sourceTable.Merge(info.Data.Tables(SourceDataTableName))

            For Each row As DataRow In sourceTable.Rows

                ' Form Open
                report.FormOpen(FormID, False)
                ' Finally closes the page even when an exception escapes a step, and that
                ' exception then ends the loop.
                Try

                    ' レイヤ設定
                    report.LayerSet(Layer)

                    ' Position Setting
                    Me.PositionSetting(report, info)

                    ' データセット
                    Me.EditDataSet(report, row)

                Finally

                    report.FormClose()
                End Try
            Next

            ' Release
            sourceTable.Dispose()
            sourceTable = Nothing
        End Sub

        ''' <summary>
        ''' Editsub Data Set
        ''' </summary>
        ''' <param name="report">Engine</param>
        ''' <param name="sourceRow">Source Row</param>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal sourceRow As DataRow)

            'Komonsaki Info
            Call SetKomonsakiInfo(report, Me.UserContext)

            ' Written once per page, before the grouped items.
            Call SetTextValue(report, sourceRow, "No30_Text")
            ' Every number from 1 to 32 has a branch below, so no item is skipped and no Case Else
            ' is needed.
            For mi As Integer = 1 To 3
                For no As Integer = 1 To 32
                    Dim txtNoID As String = String.Format("M{0}_No{1:D2}", mi, no)

                    Select Case no
                        Case 1, 2, 3, 4, 7, 19, 21, 23, 25, 27, 29, 31
                            Call SetTextValue(report, sourceRow, txtNoID)
                        ' Two decimals with digit grouping, plus a companion text field with
                        ' suffix _Tani.
                        Case 6
                            Call SetNumericValue(report, sourceRow, txtNoID, "#,###,###,##0.00", True)
                            Call SetTextValue(report, sourceRow, txtNoID & "_Tani")
                        ' Item 11 is a date range written as a _From/_To pair with no base field.
                        Case 11
                            Call SetDateValue(report, sourceRow, txtNoID & "_From")
                            Call SetDateValue(report, sourceRow, txtNoID & "_To")
                        Case 5
                            Call SetNumericValue(report, sourceRow, txtNoID, "###,##0", True)
                        ' Items 8–10 write only their _Under field, with three decimals.
                        Case 8, 9, 10
                            Call SetNumericValue(report, sourceRow, txtNoID & "_Under", "##0.000", True)
                        ' Items 12–17 write three fields each: an integer _Over, a two-decimal
                        ' _Under, and a text field with suffix _Under_Tani.
                        Case 12, 13, 14, 15, 16, 17
                            Call SetNumericValue(report, sourceRow, txtNoID & "_Over", "#,###,##0", True)
                            Call SetNumericValue(report, sourceRow, txtNoID & "_Under", "#,###,###,##0.00", True)
                            Call SetTextValue(report, sourceRow, txtNoID & "_Under_Tani")
                        ' The even items 18–30 write an _Over and _Under pair, both as grouped
                        ' integers.
                        Case 18, 20, 22, 24, 26, 28, 30
                            Call SetNumericValue(report, sourceRow, txtNoID & "_Over", "#,###,##0", True)
                            Call SetNumericValue(report, sourceRow, txtNoID & "_Under", "#,###,##0", True)

                        ' Item 32 toggles the visibility of two marks instead of printing a value:
                        ' for mi=2 the IDs are "M2_No32_Ari" and "M2_No32_Nashi", and each ID is
                        ' used both as the report field and as the row column; the DataRow indexer
                        ' throws if that column is missing.
                        Case 32
                            Dim IdArray() As String = {"_Ari", "_Nashi"}
                            For Each fixId As String In IdArray
                                Dim id As String = txtNoID & fixId
                                report.Visible(id, NBool(sourceRow(id)))
                            Next
                    End Select
                Next
            Next

            ' Called after all grouped items are written.
            Call SetEtaxTekiyoNendo(report)
        End Sub
#End Region

    End Class

End Namespace
