' Renders one form page per source row. OutputEdit copies the table from the output info and then,
' for each row, opens the form, sets layers and position, and calls EditDataSet. EditDataSet
' writes a header date range and month count, then items 1–28 for groups M1–M3, then a money-only
' subset for M4. Several items are spread over more than one report field, so the suffixed IDs
' must exist both as report fields and as row columns. The applicable-year field is set from a
' fixed literal, not from the row.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
    Public Class HtsWB16x09Edit
        Inherits EditBase

#Region "Constant Definition"

        ''' <summary>
        ''' Form ID passed to FormOpen for every row.
        ''' </summary>
        Private Const FormID As String = "WORHTG90"

        ''' <summary>
        ''' Layers set on each freshly opened form.
        ''' </summary>
        Private Const Layer As String = "A,B"

        ''' <summary>
        ''' Key used to look up the source table in info.Data.
        ''' </summary>
        Private Const SourceDataTableName As String = "M_HtsWB16x09"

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
            ' The rows are copied into a local table, which the loop reads and which is disposed
            ' afterwards.
            sourceTable.Merge(info.Data.Tables(SourceDataTableName))

            For Each row As DataRow In sourceTable.Rows

                ' Form Open
                report.FormOpen(FormID, False)
                ' FormClose sits in Finally, so a page is closed even when filling it throws.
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

            ' A From/To date pair written once per page, outside the item groups.
            Call SetDateValue(report, sourceRow, "No17_From")
            Call SetDateValue(report, sourceRow, "No17_To")

            ' The format "#0" has no grouping and always shows at least one digit, so 12 prints as
            ' "12" and 0 prints as "0".
            Call SetNumericValue(report, sourceRow, "No25_Tsukisu", "#0", True)

            ' M1–M3 hold items 1–28 each; for mi=3 and no=5 the ID is "M3_No05".
            For mi As Integer = 1 To 3
                For no As Integer = 1 To 28
                    Dim txtNoID As String = String.Format("M{0}_No{1:D2}", mi, no)

                    Select Case no
                        ' Item 1 has no base field; it is written as three text parts with the
                        ' suffixes _Jyo, _Kou and _Gou.
                        Case 1
                            Call SetTextValue(report, sourceRow, txtNoID & "_Jyo")
                            Call SetTextValue(report, sourceRow, txtNoID & "_Kou")
                            Call SetTextValue(report, sourceRow, txtNoID & "_Gou")
                        Case 2, 3, 4, 6
                            Call SetTextValue(report, sourceRow, txtNoID)
                        Case 5
                            ' Item 5 is written with the year-month date setter.
                            Call SetDateValueYm(report, sourceRow, txtNoID)
                        ' Item 22 is a date range, so it writes only a _From/_To pair and no money
                        ' value.
                        Case 22
                            Call SetDateValue(report, sourceRow, txtNoID & "_From")
                            Call SetDateValue(report, sourceRow, txtNoID & "_To")
                        ' Item 9 writes three fields: a text field with suffix _U_Moji, a money
                        ' field with suffix _U, and the base money field.
                        Case 9
                            Call SetTextValue(report, sourceRow, txtNoID & "_U_Moji")
                            Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID & "_U", True, True)
                            Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)
                        ' Case Else covers items 7, 8, 10–21 and 23–28.
                        Case Else
                            Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)
                    End Select
                Next
            Next

            ' M4 holds only items 7–28, and item 22 is skipped, so M4 gets no date range and no
            ' text items.
            For no As Integer = 7 To 28

                If no = 22 Then
                    Continue For
                End If

                Dim txtNoID As String = String.Format("M4_No{0:D2}", no)

                Select Case no
                    ' Same three-field treatment as item 9 in M1–M3.
                    Case 9
                        Call SetTextValue(report, sourceRow, txtNoID & "_U_Moji")
                        Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID & "_U", True, True)
                        Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)
                    Case Else
                        Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)
                End Select

            Next

            ' Fixed literal, the same for every row and every page.
            report.Text("DEN-TEKIYONENDO", "令七・四・一")

        End Sub
#End Region

    End Class

End Namespace
