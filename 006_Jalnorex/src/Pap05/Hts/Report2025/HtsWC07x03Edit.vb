' Renders one form page per source row. OutputEdit copies the table from the output info and, for
' each row, opens the form, sets layers, position and the form kind from info.ReportSyurui, and
' then calls EditDataSet. EditDataSet writes the header and code fields, five M rows of four
' columns, and the Kijun_Kbn values with their circle marks. It then writes fixed lists of money
' fields and the sequential fields No07–No20. The circles shown depend only on the two Kijun_Kbn
' columns of the current row.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
    Public Class HtsWC07x03Edit
        Inherits EditBase

#Region "Constant Definition"

        ''' <summary>
        ''' Layers set on each page after FormOpen.
        ''' </summary>
        Private Const Layer As String = "A,B"
        ''' <summary>
        ''' Key used to look up the source table in info.Data.
        ''' </summary>
        Private Const SourceDataTableName As String = "M_HtsWC07x03"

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
            ' Rows are copied into a local table that the loop reads and that is disposed
            ' afterwards.
            sourceTable.Merge(info.Data.Tables(SourceDataTableName))

            For Each row As DataRow In sourceTable.Rows

                ' Form Open
                report.FormOpen("WTC73000", False)
                ' Finally guarantees FormClose even if any setup or data step throws.
                Try

                    ' レイヤ設定
                    report.LayerSet(Layer)

                    ' Position Setting
                    Me.PositionSetting(report, info)

                    ' 様式種類
                    Call SetChihoZeiTeishutsuKubun(report, info.ReportSyurui)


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
        Public Sub EditDataSet(report As EngineBase, sourceRow As DataRow)
            ' A plain text field written before the code and name helpers run.
            Call SetTextValue(report, sourceRow, "TodofukenName")

            '都道府県コード
            Call SetEltaxDataTodofukenCode(report, sourceRow)
            '都道府県
            Call SetEltaxDataTodofukenName(report, sourceRow)
            'Komonsaki Info
            Call SetChihoZeiKomonsakiInfo(report, Me.UserContext)

            'M1~M5
            For i As Integer = 1 To 5
                ' Four column IDs per M row; for i=3 the first is "No01_M3_Col1".
                Dim txtM01ID As String = String.Format("No01_M{0}_Col1", i)
                Dim txtM02ID As String = String.Format("No01_M{0}_Col2", i)
                Dim txtM03ID As String = String.Format("No01_M{0}_Col3", i)
                Dim txtM04ID As String = String.Format("No01_M{0}_Col4", i)
                '事業年度開始及び終了した日
                Call SetEltaxDataDateValue(report, sourceRow, txtM01ID)
                ' The same Col1 ID is passed to both date setters, one after the other.
                Call SetChihoZeiDateValue(report, sourceRow, txtM01ID)
                '所轄署名 
                Call SetTextValue(report, sourceRow, txtM02ID)
                '事業所及び事業の名称
                Call SetTextValue(report, sourceRow, txtM03ID)
                '所得金額又は欠損金額
                Call SetMoneyValueYenDigits13(report, sourceRow, txtM04ID, True, True)
            Next

            ' Single money field written after the M rows.
            Call SetMoneyValueYenDigits13(report, sourceRow, "No02", True, True)

            '均等割の計算方法
            Call SetEltaxData(report, sourceRow, "Kijun_Kbn1")
            Call SetEltaxData(report, sourceRow, "Kijun_Kbn2")

            ' Both Kijun_Kbn values are read as strings to decide which circles are shown.
            Dim targetKijun_Kbn() As String = {NStr(sourceRow("Kijun_Kbn1")), NStr(sourceRow("Kijun_Kbn2"))}
            For i As Integer = 1 To 5
                ' A circle is visible only when one of the two values equals its number's string
                ' exactly: with Kbn1="2" and Kbn2="4", Circle2 and Circle4 show and 1, 3 and 5
                ' hide, while "02" would match no circle because strings are compared as they are.
                report.Visible(String.Format("Circle{0}", i), If(targetKijun_Kbn.Contains(i.ToString), True, False))
            Next

            ' Two text fields with the suffixes _Tani_Over and _Tani_Under.
            For Each itemId As String In {"Col1_Tani_Over", "Col1_Tani_Under"}
                Call SetTextValue(report, sourceRow, itemId)
            Next

            ' Fourteen money field IDs that do not follow a numeric pattern, so they are listed by
            ' hand.
            Dim MoneyValueCommonInfo() As String = {"No03_Col1_Over", "No03_Col1_Under", "No03_Col2_Over", "No03_Col2_Middle", "No03_Col2_Under", "No03_Col3", "No03_Col4",
                                                    "No04_Col3", "No04_Col4",
                                                    "No05_Col3", "No05_Col4",
                                                    "No06_Col1_Over", "No06_Col1_Under", "No06_Col3"}
            For Each MoneyId As String In MoneyValueCommonInfo
                Call SetMoneyValueYenDigits13(report, sourceRow, MoneyId, True, True)
            Next

            ' Fourteen sequential money fields, No07 to No20.
            For i As Integer = 7 To 20
                Dim txtNoID As String = String.Format("No{0:D2}", i)
                Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)
            Next

        End Sub

#End Region

    End Class
End Namespace
