' Renders one form page per row of a source table taken from the output info. OutputEdit copies
' the table and, for each row, opens the form, sets layers and position, then passes the row to
' EditDataSet. EditDataSet writes header info, the M1–M4 and M5 item groups, the No32–No46 fields
' and the closing text into named report fields. For every item, the item number picks the
' formatter, so a given number gets the same kind of output in each of M1 to M4. Each row's form
' is closed before the next row's form is opened.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
    Public Class HtsWB13x05Edit
        Inherits EditBase

#Region "Constant Definition"

        ''' <summary>
        ''' Form ID passed to FormOpen once for each source row.
        ''' </summary>
        Private Const FormID As String = "WORHT13x05"

        ''' <summary>
        ''' Comma-separated layer list handed unchanged to LayerSet right after each FormOpen.
        ''' </summary>
        Private Const Layer As String = "A,B,C"

        ''' <summary>
        ''' Key used to look up the source table in info.Data.
        ''' </summary>
        Private Const SourceDataTableName As String = "M_HtsWB13x05"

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
            ' Merge copies the rows into a local table, and the loop reads from that table, which
            ' is disposed at the end; a table with no rows produces no pages.
            sourceTable.Merge(info.Data.Tables(SourceDataTableName))

            For Each row As DataRow In sourceTable.Rows

                ' Form Open
                report.FormOpen(FormID, False)
                ' Finally makes FormClose run even if LayerSet, PositionSetting or EditDataSet
                ' throws, so the page is closed before the exception leaves the loop and skips the
                ' remaining rows.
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

            ' Plain text fields with fixed IDs are written before the numbered item groups.
            Call SetTextValue(report, sourceRow, "Gou")

            Call SetTextValue(report, sourceRow, "No29_Kbn")
            Call SetTextValue(report, sourceRow, "No35_Kbn")
            Call SetTextValue(report, sourceRow, "No41_Kbn")

            ' M1 to M4 share one layout, and D2 pads the item number to two digits: mi=2 and no=7
            ' give "M2_No07".
            For mi As Integer = 1 To 4
                For no As Integer = 1 To 31
                    Dim txtNoID As String = String.Format("M{0}_No{1:D2}", mi, no)

                    Select Case no
                        ' Text items.
                        Case 1, 2, 4, 12, 13, 14
                            Call SetTextValue(report, sourceRow, txtNoID)
                        ' Date items.
                        Case 3, 6, 15, 17, 18, 19
                            Call SetDateValue(report, sourceRow, txtNoID)
                        ' Item 11 is the only item that uses three decimals.
                        Case 11
                            Call SetNumericValue(report, sourceRow, txtNoID, "0.000", True)
                        Case 5, 20, 21
                            Call SetNumericValue(report, sourceRow, txtNoID, "##,###,##0.00", True)
                        ' Case Else catches items 7–10, 16 and 22–31, which are all written as
                        ' money.
                        Case Else
                            Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)
                    End Select
                Next
            Next

            ' M5 reuses the numbering but covers only part of it: items 1, 2, 4, 6 and 11–15,
            ' 17–19 have no branch and are skipped, and item 3 is split into two date fields.
            For mi As Integer = 1 To 31
                Dim txtNoID As String = String.Format("M5_No{0:D2}", mi)

                Select Case mi
                    Case 3
                        Call SetDateValue(report, sourceRow, txtNoID & "_Over")
                        Call SetDateValue(report, sourceRow, txtNoID & "_Under")
                    Case 5, 20, 21
                        Call SetNumericValue(report, sourceRow, txtNoID, "##,###,##0.00", True)
                    Case 7, 8, 9, 10, 16, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31
                        Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)
                End Select
            Next

            ' Fifteen money fields, No32 to No46, with no M prefix.
            For no As Integer = 32 To 46
                Dim txtNoID As String = String.Format("No{0:D2}", no)

                Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)

            Next

            Call SetTextValue(report, sourceRow, "Sonota")

            ' Called last, after all row fields are written; only the report is passed, not the
            ' row.
            Call SetEtaxTekiyoNendo(report)
        End Sub
#End Region

    End Class

End Namespace
