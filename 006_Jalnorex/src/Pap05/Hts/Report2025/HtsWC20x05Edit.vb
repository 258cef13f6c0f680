' Renders one form page per source row. OutputEdit copies the table from the output info and, for
' each row, opens the form, sets layers, position and the form kind from info.ReportSyurui, and
' then calls EditDataSet. EditDataSet writes the name and code fields, five M rows of four
' columns, and then a listed set and a numbered range of money fields. Each page is opened, filled
' and closed before the next row is read.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
    Public Class HtsWC20x05Edit
        Inherits EditBase

#Region "Constant Definition"

        ''' <summary>
        ''' Layers applied to each page after FormOpen.
        ''' </summary>
        Private Const Layer As String = "A,B"
        ''' <summary>
        ''' Key used to look up the source table in info.Data.
        ''' </summary>
        Private Const SourceDataTableName As String = "M_HtsWC20x05"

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
                report.FormOpen("WTCK5000", False)
                ' Finally closes the page even when a step throws, and the exception then stops
                ' the remaining rows.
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
            ' A plain text field written before the code and name helpers.
            Call SetTextValue(report, sourceRow, "ShichosonName")
            '市町村コード
            Call SetEltaxDataShikuchosonCode(report, sourceRow)
            '都道府県
            Call SetEltaxDataTodofukenName(report, sourceRow)
            '市町村
            Call SetEltaxDataShichosonName(report, sourceRow)
            'Komonsaki Info
            Call SetChihoZeiKomonsakiInfo(report, Me.UserContext)

            'M1~M5
            For i As Integer = 1 To 5
                ' Four column IDs per M row; for i=5 the last is "No01_M5_Col4".
                Dim txtM01ID As String = String.Format("No01_M{0}_Col1", i)
                Dim txtM02ID As String = String.Format("No01_M{0}_Col2", i)
                Dim txtM03ID As String = String.Format("No01_M{0}_Col3", i)
                Dim txtM04ID As String = String.Format("No01_M{0}_Col4", i)
                '事業年度開始及び終了した日
                Call SetEltaxDataDateValue(report, sourceRow, txtM01ID)
                ' The same Col1 ID is passed to both date setters in turn.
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

            ' Money field IDs that do not follow the numbered pattern.
            Dim MoneyValueCommonInfo() As String = {"No03_Col1", "No03_Col2", "No04_Col1"}
            For Each MoneyId As String In MoneyValueCommonInfo
                Call SetMoneyValueYenDigits13(report, sourceRow, MoneyId, True, True)
            Next

            ' Five sequential money fields, No05 to No09.
            For i As Integer = 5 To 9
                Dim txtNoID As String = String.Format("No{0:D2}", i)
                Call SetMoneyValueYenDigits13(report, sourceRow, txtNoID, True, True)
            Next

        End Sub

#End Region

    End Class
End Namespace
